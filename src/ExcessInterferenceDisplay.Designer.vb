<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExcessInterferenceDisplay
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
        Dim Title1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExcessInterferenceDisplay))
        Dim Title2 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim Title3 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim Title4 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelPlotRange1 = New DevExpress.XtraEditors.PanelControl()
        Me.ExcessChart2 = New DevExpress.XtraCharts.ChartControl()
        Me.Print1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Image1 = New DevExpress.XtraEditors.SimpleButton()
        Me.ExcessChart1 = New DevExpress.XtraCharts.ChartControl()
        Me.ExcessChart3 = New DevExpress.XtraCharts.ChartControl()
        Me.ExcessChart4 = New DevExpress.XtraCharts.ChartControl()
        Me.Print3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Image3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Print2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Image2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Print4 = New DevExpress.XtraEditors.SimpleButton()
        Me.Image4 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelPlotRange2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelPlotRange4 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelPlotRange3 = New DevExpress.XtraEditors.PanelControl()
        Me.ChooseLink = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIChart2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIChart3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIChart1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIChart4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGOptions3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIAntennaPatterns2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPanelPlotRange3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAntennaPatterns3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGOptions1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIAntennaPatterns4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPanelPlotRange1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAntennaPatterns1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGOptions2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIAntennaPatterns7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAntennaPatterns8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGOptions4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIAntennaPatterns10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPanelPlotRange4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAntennaPatterns11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIPanelPlotRange2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIChooseLink = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelPlotRange1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExcessChart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExcessChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExcessChart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExcessChart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelPlotRange2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelPlotRange4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelPlotRange3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGOptions3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPanelPlotRange3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGOptions1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPanelPlotRange1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGOptions2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGOptions4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPanelPlotRange4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPanelPlotRange2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChooseLink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelPlotRange1)
        Me.LayoutControl1.Controls.Add(Me.ExcessChart2)
        Me.LayoutControl1.Controls.Add(Me.Print1)
        Me.LayoutControl1.Controls.Add(Me.Image1)
        Me.LayoutControl1.Controls.Add(Me.ExcessChart1)
        Me.LayoutControl1.Controls.Add(Me.ExcessChart3)
        Me.LayoutControl1.Controls.Add(Me.ExcessChart4)
        Me.LayoutControl1.Controls.Add(Me.Print3)
        Me.LayoutControl1.Controls.Add(Me.Image3)
        Me.LayoutControl1.Controls.Add(Me.Print2)
        Me.LayoutControl1.Controls.Add(Me.Image2)
        Me.LayoutControl1.Controls.Add(Me.Print4)
        Me.LayoutControl1.Controls.Add(Me.Image4)
        Me.LayoutControl1.Controls.Add(Me.PanelPlotRange2)
        Me.LayoutControl1.Controls.Add(Me.PanelPlotRange4)
        Me.LayoutControl1.Controls.Add(Me.PanelPlotRange3)
        Me.LayoutControl1.Controls.Add(Me.ChooseLink)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelPlotRange1
        '
        Me.PanelPlotRange1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.PanelPlotRange1.Appearance.Options.UseBorderColor = True
        Me.PanelPlotRange1.Location = New System.Drawing.Point(444, 68)
        Me.PanelPlotRange1.MaximumSize = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange1.MinimumSize = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange1.Name = "PanelPlotRange1"
        Me.PanelPlotRange1.Size = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange1.TabIndex = 13
        '
        'ExcessChart2
        '
        Me.ExcessChart2.Legend.Name = "Default Legend"
        Me.ExcessChart2.Location = New System.Drawing.Point(542, 40)
        Me.ExcessChart2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.ExcessChart2.MaximumSize = New System.Drawing.Size(440, 250)
        Me.ExcessChart2.MinimumSize = New System.Drawing.Size(440, 250)
        Me.ExcessChart2.Name = "ExcessChart2"
        Me.ExcessChart2.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ExcessChart2.Size = New System.Drawing.Size(440, 250)
        Me.ExcessChart2.TabIndex = 4
        Title1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Text = "Excess Interference Histogram"
        Title1.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ExcessChart2.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {Title1})
        '
        'Print1
        '
        Me.Print1.AllowFocus = False
        Me.Print1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Print1.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print1.Appearance.ForeColor = System.Drawing.Color.White
        Me.Print1.Appearance.Options.UseBackColor = True
        Me.Print1.Appearance.Options.UseBorderColor = True
        Me.Print1.Appearance.Options.UseFont = True
        Me.Print1.Appearance.Options.UseForeColor = True
        Me.Print1.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Print1.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Print1.AppearanceHovered.Options.UseBackColor = True
        Me.Print1.AppearanceHovered.Options.UseBorderColor = True
        Me.Print1.AppearanceHovered.Options.UseForeColor = True
        Me.Print1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print1.ImageOptions.Image = CType(resources.GetObject("Print1.ImageOptions.Image"), System.Drawing.Image)
        Me.Print1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Print1.Location = New System.Drawing.Point(446, 40)
        Me.Print1.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print1.MinimumSize = New System.Drawing.Size(36, 26)
        Me.Print1.Name = "Print1"
        Me.Print1.Size = New System.Drawing.Size(36, 26)
        Me.Print1.StyleController = Me.LayoutControl1
        Me.Print1.TabIndex = 12
        Me.Print1.ToolTip = "Click it to print the chart"
        '
        'Image1
        '
        Me.Image1.AllowFocus = False
        Me.Image1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Image1.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Image1.Appearance.ForeColor = System.Drawing.Color.White
        Me.Image1.Appearance.Options.UseBackColor = True
        Me.Image1.Appearance.Options.UseBorderColor = True
        Me.Image1.Appearance.Options.UseFont = True
        Me.Image1.Appearance.Options.UseForeColor = True
        Me.Image1.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Image1.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Image1.AppearanceHovered.Options.UseBackColor = True
        Me.Image1.AppearanceHovered.Options.UseBorderColor = True
        Me.Image1.AppearanceHovered.Options.UseForeColor = True
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Image1.ImageOptions.Image = CType(resources.GetObject("Image1.ImageOptions.Image"), System.Drawing.Image)
        Me.Image1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Image1.Location = New System.Drawing.Point(486, 40)
        Me.Image1.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Image1.MinimumSize = New System.Drawing.Size(36, 26)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(36, 26)
        Me.Image1.StyleController = Me.LayoutControl1
        Me.Image1.TabIndex = 12
        Me.Image1.ToolTip = "Click it to export the chart in a .png file"
        '
        'ExcessChart1
        '
        Me.ExcessChart1.Legend.Name = "Default Legend"
        Me.ExcessChart1.Location = New System.Drawing.Point(2, 40)
        Me.ExcessChart1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.ExcessChart1.MaximumSize = New System.Drawing.Size(440, 250)
        Me.ExcessChart1.MinimumSize = New System.Drawing.Size(440, 250)
        Me.ExcessChart1.Name = "ExcessChart1"
        Me.ExcessChart1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ExcessChart1.Size = New System.Drawing.Size(440, 250)
        Me.ExcessChart1.TabIndex = 4
        Title2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Text = "NoIo Excess Interference Histogram"
        Title2.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ExcessChart1.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {Title2})
        '
        'ExcessChart3
        '
        Me.ExcessChart3.Legend.Name = "Default Legend"
        Me.ExcessChart3.Location = New System.Drawing.Point(2, 298)
        Me.ExcessChart3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.ExcessChart3.MaximumSize = New System.Drawing.Size(440, 250)
        Me.ExcessChart3.MinimumSize = New System.Drawing.Size(440, 250)
        Me.ExcessChart3.Name = "ExcessChart3"
        Me.ExcessChart3.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ExcessChart3.Size = New System.Drawing.Size(440, 250)
        Me.ExcessChart3.TabIndex = 4
        Title3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title3.Text = "Excess Interference Histogram"
        Title3.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ExcessChart3.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {Title3})
        '
        'ExcessChart4
        '
        Me.ExcessChart4.Legend.Name = "Default Legend"
        Me.ExcessChart4.Location = New System.Drawing.Point(542, 298)
        Me.ExcessChart4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.ExcessChart4.MaximumSize = New System.Drawing.Size(440, 250)
        Me.ExcessChart4.MinimumSize = New System.Drawing.Size(440, 250)
        Me.ExcessChart4.Name = "ExcessChart4"
        Me.ExcessChart4.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ExcessChart4.Size = New System.Drawing.Size(440, 250)
        Me.ExcessChart4.TabIndex = 4
        Title4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title4.Text = "Excess Interference Histogram"
        Title4.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ExcessChart4.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {Title4})
        '
        'Print3
        '
        Me.Print3.AllowFocus = False
        Me.Print3.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Print3.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print3.Appearance.ForeColor = System.Drawing.Color.White
        Me.Print3.Appearance.Options.UseBackColor = True
        Me.Print3.Appearance.Options.UseBorderColor = True
        Me.Print3.Appearance.Options.UseFont = True
        Me.Print3.Appearance.Options.UseForeColor = True
        Me.Print3.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Print3.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print3.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Print3.AppearanceHovered.Options.UseBackColor = True
        Me.Print3.AppearanceHovered.Options.UseBorderColor = True
        Me.Print3.AppearanceHovered.Options.UseForeColor = True
        Me.Print3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print3.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print3.ImageOptions.Image = CType(resources.GetObject("Print3.ImageOptions.Image"), System.Drawing.Image)
        Me.Print3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Print3.Location = New System.Drawing.Point(446, 298)
        Me.Print3.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print3.MinimumSize = New System.Drawing.Size(36, 26)
        Me.Print3.Name = "Print3"
        Me.Print3.Size = New System.Drawing.Size(36, 26)
        Me.Print3.StyleController = Me.LayoutControl1
        Me.Print3.TabIndex = 12
        Me.Print3.ToolTip = "Click it to print the chart"
        '
        'Image3
        '
        Me.Image3.AllowFocus = False
        Me.Image3.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Image3.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Image3.Appearance.ForeColor = System.Drawing.Color.White
        Me.Image3.Appearance.Options.UseBackColor = True
        Me.Image3.Appearance.Options.UseBorderColor = True
        Me.Image3.Appearance.Options.UseFont = True
        Me.Image3.Appearance.Options.UseForeColor = True
        Me.Image3.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Image3.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image3.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Image3.AppearanceHovered.Options.UseBackColor = True
        Me.Image3.AppearanceHovered.Options.UseBorderColor = True
        Me.Image3.AppearanceHovered.Options.UseForeColor = True
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image3.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Image3.ImageOptions.Image = CType(resources.GetObject("Image3.ImageOptions.Image"), System.Drawing.Image)
        Me.Image3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Image3.Location = New System.Drawing.Point(486, 298)
        Me.Image3.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Image3.MinimumSize = New System.Drawing.Size(36, 26)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(36, 26)
        Me.Image3.StyleController = Me.LayoutControl1
        Me.Image3.TabIndex = 12
        Me.Image3.ToolTip = "Click it to export the chart in a .png file"
        '
        'Print2
        '
        Me.Print2.AllowFocus = False
        Me.Print2.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Print2.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print2.Appearance.ForeColor = System.Drawing.Color.White
        Me.Print2.Appearance.Options.UseBackColor = True
        Me.Print2.Appearance.Options.UseBorderColor = True
        Me.Print2.Appearance.Options.UseFont = True
        Me.Print2.Appearance.Options.UseForeColor = True
        Me.Print2.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Print2.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Print2.AppearanceHovered.Options.UseBackColor = True
        Me.Print2.AppearanceHovered.Options.UseBorderColor = True
        Me.Print2.AppearanceHovered.Options.UseForeColor = True
        Me.Print2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print2.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print2.ImageOptions.Image = CType(resources.GetObject("Print2.ImageOptions.Image"), System.Drawing.Image)
        Me.Print2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Print2.Location = New System.Drawing.Point(986, 40)
        Me.Print2.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print2.MinimumSize = New System.Drawing.Size(36, 26)
        Me.Print2.Name = "Print2"
        Me.Print2.Size = New System.Drawing.Size(36, 26)
        Me.Print2.StyleController = Me.LayoutControl1
        Me.Print2.TabIndex = 12
        Me.Print2.ToolTip = "Click it to print the chart"
        '
        'Image2
        '
        Me.Image2.AllowFocus = False
        Me.Image2.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Image2.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Image2.Appearance.ForeColor = System.Drawing.Color.White
        Me.Image2.Appearance.Options.UseBackColor = True
        Me.Image2.Appearance.Options.UseBorderColor = True
        Me.Image2.Appearance.Options.UseFont = True
        Me.Image2.Appearance.Options.UseForeColor = True
        Me.Image2.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Image2.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Image2.AppearanceHovered.Options.UseBackColor = True
        Me.Image2.AppearanceHovered.Options.UseBorderColor = True
        Me.Image2.AppearanceHovered.Options.UseForeColor = True
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image2.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Image2.ImageOptions.Image = CType(resources.GetObject("Image2.ImageOptions.Image"), System.Drawing.Image)
        Me.Image2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Image2.Location = New System.Drawing.Point(1026, 40)
        Me.Image2.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Image2.MinimumSize = New System.Drawing.Size(36, 26)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(36, 26)
        Me.Image2.StyleController = Me.LayoutControl1
        Me.Image2.TabIndex = 12
        Me.Image2.ToolTip = "Click it to export the chart in a .png file"
        '
        'Print4
        '
        Me.Print4.AllowFocus = False
        Me.Print4.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Print4.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print4.Appearance.ForeColor = System.Drawing.Color.White
        Me.Print4.Appearance.Options.UseBackColor = True
        Me.Print4.Appearance.Options.UseBorderColor = True
        Me.Print4.Appearance.Options.UseFont = True
        Me.Print4.Appearance.Options.UseForeColor = True
        Me.Print4.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Print4.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print4.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Print4.AppearanceHovered.Options.UseBackColor = True
        Me.Print4.AppearanceHovered.Options.UseBorderColor = True
        Me.Print4.AppearanceHovered.Options.UseForeColor = True
        Me.Print4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print4.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print4.ImageOptions.Image = CType(resources.GetObject("Print4.ImageOptions.Image"), System.Drawing.Image)
        Me.Print4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Print4.Location = New System.Drawing.Point(986, 298)
        Me.Print4.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print4.MinimumSize = New System.Drawing.Size(36, 26)
        Me.Print4.Name = "Print4"
        Me.Print4.Size = New System.Drawing.Size(36, 26)
        Me.Print4.StyleController = Me.LayoutControl1
        Me.Print4.TabIndex = 12
        Me.Print4.ToolTip = "Click it to print the chart"
        '
        'Image4
        '
        Me.Image4.AllowFocus = False
        Me.Image4.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Image4.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Image4.Appearance.ForeColor = System.Drawing.Color.White
        Me.Image4.Appearance.Options.UseBackColor = True
        Me.Image4.Appearance.Options.UseBorderColor = True
        Me.Image4.Appearance.Options.UseFont = True
        Me.Image4.Appearance.Options.UseForeColor = True
        Me.Image4.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Image4.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image4.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Image4.AppearanceHovered.Options.UseBackColor = True
        Me.Image4.AppearanceHovered.Options.UseBorderColor = True
        Me.Image4.AppearanceHovered.Options.UseForeColor = True
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image4.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Image4.ImageOptions.Image = CType(resources.GetObject("Image4.ImageOptions.Image"), System.Drawing.Image)
        Me.Image4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Image4.Location = New System.Drawing.Point(1026, 298)
        Me.Image4.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Image4.MinimumSize = New System.Drawing.Size(36, 26)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(36, 26)
        Me.Image4.StyleController = Me.LayoutControl1
        Me.Image4.TabIndex = 12
        Me.Image4.ToolTip = "Click it to export the chart in a .png file"
        '
        'PanelPlotRange2
        '
        Me.PanelPlotRange2.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.PanelPlotRange2.Appearance.Options.UseBorderColor = True
        Me.PanelPlotRange2.Location = New System.Drawing.Point(984, 68)
        Me.PanelPlotRange2.MaximumSize = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange2.MinimumSize = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange2.Name = "PanelPlotRange2"
        Me.PanelPlotRange2.Size = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange2.TabIndex = 13
        '
        'PanelPlotRange4
        '
        Me.PanelPlotRange4.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.PanelPlotRange4.Appearance.Options.UseBorderColor = True
        Me.PanelPlotRange4.Location = New System.Drawing.Point(984, 326)
        Me.PanelPlotRange4.MaximumSize = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange4.MinimumSize = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange4.Name = "PanelPlotRange4"
        Me.PanelPlotRange4.Size = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange4.TabIndex = 13
        '
        'PanelPlotRange3
        '
        Me.PanelPlotRange3.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.PanelPlotRange3.Appearance.Options.UseBorderColor = True
        Me.PanelPlotRange3.Location = New System.Drawing.Point(444, 326)
        Me.PanelPlotRange3.MaximumSize = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange3.MinimumSize = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange3.Name = "PanelPlotRange3"
        Me.PanelPlotRange3.Size = New System.Drawing.Size(80, 160)
        Me.PanelPlotRange3.TabIndex = 13
        '
        'ChooseLink
        '
        Me.ChooseLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChooseLink.EditValue = "Choose interferer/aggregated"
        Me.ChooseLink.Location = New System.Drawing.Point(300, 10)
        Me.ChooseLink.MaximumSize = New System.Drawing.Size(0, 26)
        Me.ChooseLink.MinimumSize = New System.Drawing.Size(130, 26)
        Me.ChooseLink.Name = "ChooseLink"
        Me.ChooseLink.Properties.AllowFocused = False
        Me.ChooseLink.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ChooseLink.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ChooseLink.Properties.Appearance.Options.UseBorderColor = True
        Me.ChooseLink.Properties.Appearance.Options.UseForeColor = True
        Me.ChooseLink.Properties.Appearance.Options.UseTextOptions = True
        Me.ChooseLink.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChooseLink.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.ChooseLink.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.ChooseLink.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ChooseLink.Size = New System.Drawing.Size(464, 26)
        Me.ChooseLink.StyleController = Me.LayoutControl1
        Me.ChooseLink.TabIndex = 15
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIChart2, Me.LCIChart3, Me.LCIChart1, Me.LCIChart4, Me.EmptySpaceItem2, Me.EmptySpaceItem4, Me.LCGOptions3, Me.LCGOptions1, Me.LCGOptions2, Me.LCGOptions4, Me.EmptySpaceItem5, Me.LCIPanelPlotRange2, Me.LCIChooseLink, Me.EmptySpaceItem3})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIChart2
        '
        Me.LCIChart2.Control = Me.ExcessChart2
        Me.LCIChart2.Location = New System.Drawing.Point(540, 38)
        Me.LCIChart2.Name = "LCIChart2"
        Me.LCIChart2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIChart2.Size = New System.Drawing.Size(444, 254)
        Me.LCIChart2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChart2.TextVisible = False
        '
        'LCIChart3
        '
        Me.LCIChart3.Control = Me.ExcessChart3
        Me.LCIChart3.CustomizationFormText = "LCIChart"
        Me.LCIChart3.Location = New System.Drawing.Point(0, 296)
        Me.LCIChart3.Name = "LCIChart3"
        Me.LCIChart3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIChart3.Size = New System.Drawing.Size(444, 254)
        Me.LCIChart3.Text = "LCIChart"
        Me.LCIChart3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChart3.TextVisible = False
        '
        'LCIChart1
        '
        Me.LCIChart1.Control = Me.ExcessChart1
        Me.LCIChart1.CustomizationFormText = "LCIChart"
        Me.LCIChart1.Location = New System.Drawing.Point(0, 38)
        Me.LCIChart1.Name = "LCIChart1"
        Me.LCIChart1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIChart1.Size = New System.Drawing.Size(444, 254)
        Me.LCIChart1.Text = "LCIChart"
        Me.LCIChart1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChart1.TextVisible = False
        '
        'LCIChart4
        '
        Me.LCIChart4.Control = Me.ExcessChart4
        Me.LCIChart4.CustomizationFormText = "LCIChart"
        Me.LCIChart4.Location = New System.Drawing.Point(540, 296)
        Me.LCIChart4.Name = "LCIChart4"
        Me.LCIChart4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIChart4.Size = New System.Drawing.Size(444, 254)
        Me.LCIChart4.Text = "LCIChart"
        Me.LCIChart4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChart4.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(524, 38)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(16, 254)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(524, 296)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(16, 254)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGOptions3
        '
        Me.LCGOptions3.CustomizationFormText = "LayoutControlGroup2"
        Me.LCGOptions3.GroupBordersVisible = False
        Me.LCGOptions3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIAntennaPatterns2, Me.LCIPanelPlotRange3, Me.LCIAntennaPatterns3})
        Me.LCGOptions3.Location = New System.Drawing.Point(444, 296)
        Me.LCGOptions3.Name = "LCGOptions3"
        Me.LCGOptions3.OptionsItemText.TextToControlDistance = 5
        Me.LCGOptions3.Size = New System.Drawing.Size(80, 254)
        Me.LCGOptions3.Text = "LayoutControlGroup2"
        '
        'LCIAntennaPatterns2
        '
        Me.LCIAntennaPatterns2.Control = Me.Print3
        Me.LCIAntennaPatterns2.CustomizationFormText = "LCISingleStep"
        Me.LCIAntennaPatterns2.Location = New System.Drawing.Point(0, 0)
        Me.LCIAntennaPatterns2.MaxSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns2.MinSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns2.Name = "LCIAntennaPatterns2"
        Me.LCIAntennaPatterns2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAntennaPatterns2.Size = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAntennaPatterns2.Text = "LCISingleStep"
        Me.LCIAntennaPatterns2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns2.TextVisible = False
        '
        'LCIPanelPlotRange3
        '
        Me.LCIPanelPlotRange3.Control = Me.PanelPlotRange3
        Me.LCIPanelPlotRange3.CustomizationFormText = "LCIPanelPlotRange1"
        Me.LCIPanelPlotRange3.Location = New System.Drawing.Point(0, 30)
        Me.LCIPanelPlotRange3.Name = "LCIPanelPlotRange3"
        Me.LCIPanelPlotRange3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCIPanelPlotRange3.Size = New System.Drawing.Size(80, 224)
        Me.LCIPanelPlotRange3.Text = "LCIPanelPlotRange1"
        Me.LCIPanelPlotRange3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPanelPlotRange3.TextVisible = False
        '
        'LCIAntennaPatterns3
        '
        Me.LCIAntennaPatterns3.Control = Me.Image3
        Me.LCIAntennaPatterns3.CustomizationFormText = "LCISingleStep"
        Me.LCIAntennaPatterns3.Location = New System.Drawing.Point(40, 0)
        Me.LCIAntennaPatterns3.MaxSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns3.MinSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns3.Name = "LCIAntennaPatterns3"
        Me.LCIAntennaPatterns3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAntennaPatterns3.Size = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAntennaPatterns3.Text = "LCISingleStep"
        Me.LCIAntennaPatterns3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns3.TextVisible = False
        '
        'LCGOptions1
        '
        Me.LCGOptions1.GroupBordersVisible = False
        Me.LCGOptions1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIAntennaPatterns4, Me.LCIPanelPlotRange1, Me.LCIAntennaPatterns1})
        Me.LCGOptions1.Location = New System.Drawing.Point(444, 38)
        Me.LCGOptions1.Name = "LCGOptions1"
        Me.LCGOptions1.OptionsItemText.TextToControlDistance = 5
        Me.LCGOptions1.Size = New System.Drawing.Size(80, 254)
        '
        'LCIAntennaPatterns4
        '
        Me.LCIAntennaPatterns4.Control = Me.Print1
        Me.LCIAntennaPatterns4.CustomizationFormText = "LCISingleStep"
        Me.LCIAntennaPatterns4.Location = New System.Drawing.Point(0, 0)
        Me.LCIAntennaPatterns4.MaxSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns4.MinSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns4.Name = "LCIAntennaPatterns4"
        Me.LCIAntennaPatterns4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 9, 2, 2)
        Me.LCIAntennaPatterns4.Size = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAntennaPatterns4.Text = "LCISingleStep"
        Me.LCIAntennaPatterns4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns4.TextVisible = False
        '
        'LCIPanelPlotRange1
        '
        Me.LCIPanelPlotRange1.Control = Me.PanelPlotRange1
        Me.LCIPanelPlotRange1.Location = New System.Drawing.Point(0, 30)
        Me.LCIPanelPlotRange1.Name = "LCIPanelPlotRange1"
        Me.LCIPanelPlotRange1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCIPanelPlotRange1.Size = New System.Drawing.Size(80, 224)
        Me.LCIPanelPlotRange1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPanelPlotRange1.TextVisible = False
        '
        'LCIAntennaPatterns1
        '
        Me.LCIAntennaPatterns1.Control = Me.Image1
        Me.LCIAntennaPatterns1.CustomizationFormText = "LCISingleStep"
        Me.LCIAntennaPatterns1.Location = New System.Drawing.Point(40, 0)
        Me.LCIAntennaPatterns1.MaxSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns1.MinSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns1.Name = "LCIAntennaPatterns1"
        Me.LCIAntennaPatterns1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAntennaPatterns1.Size = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAntennaPatterns1.Text = "LCISingleStep"
        Me.LCIAntennaPatterns1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns1.TextVisible = False
        '
        'LCGOptions2
        '
        Me.LCGOptions2.CustomizationFormText = "LayoutControlGroup2"
        Me.LCGOptions2.GroupBordersVisible = False
        Me.LCGOptions2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIAntennaPatterns7, Me.LCIAntennaPatterns8})
        Me.LCGOptions2.Location = New System.Drawing.Point(984, 38)
        Me.LCGOptions2.Name = "LCGOptions2"
        Me.LCGOptions2.OptionsItemText.TextToControlDistance = 5
        Me.LCGOptions2.Size = New System.Drawing.Size(80, 30)
        Me.LCGOptions2.Text = "LayoutControlGroup2"
        '
        'LCIAntennaPatterns7
        '
        Me.LCIAntennaPatterns7.Control = Me.Print2
        Me.LCIAntennaPatterns7.CustomizationFormText = "LCISingleStep"
        Me.LCIAntennaPatterns7.Location = New System.Drawing.Point(0, 0)
        Me.LCIAntennaPatterns7.MaxSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns7.MinSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns7.Name = "LCIAntennaPatterns7"
        Me.LCIAntennaPatterns7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAntennaPatterns7.Size = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAntennaPatterns7.Text = "LCISingleStep"
        Me.LCIAntennaPatterns7.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns7.TextVisible = False
        '
        'LCIAntennaPatterns8
        '
        Me.LCIAntennaPatterns8.Control = Me.Image2
        Me.LCIAntennaPatterns8.CustomizationFormText = "LCISingleStep"
        Me.LCIAntennaPatterns8.Location = New System.Drawing.Point(40, 0)
        Me.LCIAntennaPatterns8.MaxSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns8.MinSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns8.Name = "LCIAntennaPatterns8"
        Me.LCIAntennaPatterns8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAntennaPatterns8.Size = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAntennaPatterns8.Text = "LCISingleStep"
        Me.LCIAntennaPatterns8.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns8.TextVisible = False
        '
        'LCGOptions4
        '
        Me.LCGOptions4.CustomizationFormText = "LayoutControlGroup2"
        Me.LCGOptions4.GroupBordersVisible = False
        Me.LCGOptions4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIAntennaPatterns10, Me.LCIPanelPlotRange4, Me.LCIAntennaPatterns11})
        Me.LCGOptions4.Location = New System.Drawing.Point(984, 296)
        Me.LCGOptions4.Name = "LCGOptions4"
        Me.LCGOptions4.OptionsItemText.TextToControlDistance = 5
        Me.LCGOptions4.Size = New System.Drawing.Size(80, 254)
        Me.LCGOptions4.Text = "LayoutControlGroup2"
        '
        'LCIAntennaPatterns10
        '
        Me.LCIAntennaPatterns10.Control = Me.Print4
        Me.LCIAntennaPatterns10.CustomizationFormText = "LCISingleStep"
        Me.LCIAntennaPatterns10.Location = New System.Drawing.Point(0, 0)
        Me.LCIAntennaPatterns10.MaxSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns10.MinSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns10.Name = "LCIAntennaPatterns10"
        Me.LCIAntennaPatterns10.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAntennaPatterns10.Size = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAntennaPatterns10.Text = "LCISingleStep"
        Me.LCIAntennaPatterns10.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns10.TextVisible = False
        '
        'LCIPanelPlotRange4
        '
        Me.LCIPanelPlotRange4.Control = Me.PanelPlotRange4
        Me.LCIPanelPlotRange4.CustomizationFormText = "LCIPanelPlotRange1"
        Me.LCIPanelPlotRange4.Location = New System.Drawing.Point(0, 30)
        Me.LCIPanelPlotRange4.Name = "LCIPanelPlotRange4"
        Me.LCIPanelPlotRange4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCIPanelPlotRange4.Size = New System.Drawing.Size(80, 224)
        Me.LCIPanelPlotRange4.Text = "LCIPanelPlotRange1"
        Me.LCIPanelPlotRange4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPanelPlotRange4.TextVisible = False
        '
        'LCIAntennaPatterns11
        '
        Me.LCIAntennaPatterns11.Control = Me.Image4
        Me.LCIAntennaPatterns11.CustomizationFormText = "LCISingleStep"
        Me.LCIAntennaPatterns11.Location = New System.Drawing.Point(40, 0)
        Me.LCIAntennaPatterns11.MaxSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns11.MinSize = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns11.Name = "LCIAntennaPatterns11"
        Me.LCIAntennaPatterns11.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAntennaPatterns11.Size = New System.Drawing.Size(40, 30)
        Me.LCIAntennaPatterns11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAntennaPatterns11.Text = "LCISingleStep"
        Me.LCIAntennaPatterns11.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns11.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 292)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(110, 4)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(1064, 4)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIPanelPlotRange2
        '
        Me.LCIPanelPlotRange2.Control = Me.PanelPlotRange2
        Me.LCIPanelPlotRange2.CustomizationFormText = "LCIPanelPlotRange1"
        Me.LCIPanelPlotRange2.Location = New System.Drawing.Point(984, 68)
        Me.LCIPanelPlotRange2.Name = "LCIPanelPlotRange2"
        Me.LCIPanelPlotRange2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCIPanelPlotRange2.Size = New System.Drawing.Size(80, 224)
        Me.LCIPanelPlotRange2.Text = "LCIPanelPlotRange1"
        Me.LCIPanelPlotRange2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPanelPlotRange2.TextVisible = False
        '
        'LCIChooseLink
        '
        Me.LCIChooseLink.Control = Me.ChooseLink
        Me.LCIChooseLink.CustomizationFormText = "Chose link"
        Me.LCIChooseLink.Location = New System.Drawing.Point(0, 8)
        Me.LCIChooseLink.MinSize = New System.Drawing.Size(134, 30)
        Me.LCIChooseLink.Name = "LCIChooseLink"
        Me.LCIChooseLink.Padding = New DevExpress.XtraLayout.Utils.Padding(300, 300, 2, 2)
        Me.LCIChooseLink.Size = New System.Drawing.Size(1064, 30)
        Me.LCIChooseLink.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIChooseLink.Text = "Chose link"
        Me.LCIChooseLink.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIChooseLink.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChooseLink.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(110, 8)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(1064, 8)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ExcessInterferenceDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 550)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ExcessInterferenceDisplay"
        Me.Text = "ExcessInterferenceDisplay"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelPlotRange1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExcessChart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExcessChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExcessChart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExcessChart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelPlotRange2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelPlotRange4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelPlotRange3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGOptions3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPanelPlotRange3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGOptions1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPanelPlotRange1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGOptions2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGOptions4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPanelPlotRange4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPanelPlotRange2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChooseLink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Print1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Image1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIAntennaPatterns4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAntennaPatterns1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGOptions1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ExcessChart2 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LCIChart2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ExcessChart1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ExcessChart3 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ExcessChart4 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LCIChart1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIChart3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIChart4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Print3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Image3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Print2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Image2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Print4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Image4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCGOptions3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIAntennaPatterns2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAntennaPatterns3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGOptions2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIAntennaPatterns7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAntennaPatterns8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGOptions4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIAntennaPatterns10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAntennaPatterns11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PanelPlotRange1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIPanelPlotRange1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelPlotRange2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIPanelPlotRange2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelPlotRange4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIPanelPlotRange4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelPlotRange3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIPanelPlotRange3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ChooseLink As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIChooseLink As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
End Class
