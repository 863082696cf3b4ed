<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SummaryDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SummaryDisplay))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.SIMfileButton = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel = New DevExpress.XtraEditors.PanelControl()
        Me.ENDbutton = New DevExpress.XtraEditors.SimpleButton()
        Me.SetupName = New DevExpress.XtraEditors.LabelControl()
        Me.InterferenceChart = New DevExpress.XtraEditors.CheckButton()
        Me.StatisticsButton = New DevExpress.XtraEditors.CheckButton()
        Me.ExcessButton = New DevExpress.XtraEditors.CheckButton()
        Me.LinkParsButton = New DevExpress.XtraEditors.CheckButton()
        Me.FDPButton = New DevExpress.XtraEditors.CheckButton()
        Me.LineSeparator = New DevExpress.XtraEditors.LabelControl()
        Me.Display363 = New DevExpress.XtraEditors.CheckButton()
        Me.Print1 = New DevExpress.XtraEditors.SimpleButton()
        Me.DisplaySpherical = New DevExpress.XtraEditors.CheckButton()
        Me.Display2dMap = New DevExpress.XtraEditors.CheckButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.item0 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGCharts = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCICDF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIExcessChart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFDP = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILink = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISpherical = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISubtrack = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPanel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISTATS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIline = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBreak = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISIMfile = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI363 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAntennaPatterns4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.OutputFolder = New DevExpress.XtraEditors.SimpleButton()
        Me.LCISIMfile1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.item0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGCharts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIExcessChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFDP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISpherical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISubtrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISTATS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBreak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISIMfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISIMfile1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.SIMfileButton)
        Me.LayoutControl1.Controls.Add(Me.Panel)
        Me.LayoutControl1.Controls.Add(Me.ENDbutton)
        Me.LayoutControl1.Controls.Add(Me.SetupName)
        Me.LayoutControl1.Controls.Add(Me.InterferenceChart)
        Me.LayoutControl1.Controls.Add(Me.StatisticsButton)
        Me.LayoutControl1.Controls.Add(Me.ExcessButton)
        Me.LayoutControl1.Controls.Add(Me.LinkParsButton)
        Me.LayoutControl1.Controls.Add(Me.FDPButton)
        Me.LayoutControl1.Controls.Add(Me.LineSeparator)
        Me.LayoutControl1.Controls.Add(Me.Display363)
        Me.LayoutControl1.Controls.Add(Me.Print1)
        Me.LayoutControl1.Controls.Add(Me.DisplaySpherical)
        Me.LayoutControl1.Controls.Add(Me.Display2dMap)
        Me.LayoutControl1.Controls.Add(Me.OutputFolder)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(174, 173, 450, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1068, 651)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'SIMfileButton
        '
        Me.SIMfileButton.AllowFocus = False
        Me.SIMfileButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SIMfileButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.SIMfileButton.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.SIMfileButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.SIMfileButton.Appearance.Options.UseBackColor = True
        Me.SIMfileButton.Appearance.Options.UseBorderColor = True
        Me.SIMfileButton.Appearance.Options.UseFont = True
        Me.SIMfileButton.Appearance.Options.UseForeColor = True
        Me.SIMfileButton.AppearanceHovered.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SIMfileButton.AppearanceHovered.Options.UseBackColor = True
        Me.SIMfileButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SIMfileButton.Location = New System.Drawing.Point(885, 27)
        Me.SIMfileButton.MaximumSize = New System.Drawing.Size(100, 32)
        Me.SIMfileButton.MinimumSize = New System.Drawing.Size(0, 60)
        Me.SIMfileButton.Name = "SIMfileButton"
        Me.SIMfileButton.Size = New System.Drawing.Size(88, 60)
        Me.SIMfileButton.StyleController = Me.LayoutControl1
        Me.SIMfileButton.TabIndex = 16
        Me.SIMfileButton.Text = "SHOW " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SUMMARY FILE"
        '
        'Panel
        '
        Me.Panel.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Panel.Appearance.Options.UseBorderColor = True
        Me.Panel.Location = New System.Drawing.Point(2, 95)
        Me.Panel.MaximumSize = New System.Drawing.Size(1064, 550)
        Me.Panel.MinimumSize = New System.Drawing.Size(1064, 550)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(1064, 550)
        Me.Panel.TabIndex = 15
        '
        'ENDbutton
        '
        Me.ENDbutton.AllowFocus = False
        Me.ENDbutton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.ENDbutton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ENDbutton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ENDbutton.Appearance.ForeColor = System.Drawing.Color.White
        Me.ENDbutton.Appearance.Options.UseBackColor = True
        Me.ENDbutton.Appearance.Options.UseBorderColor = True
        Me.ENDbutton.Appearance.Options.UseFont = True
        Me.ENDbutton.Appearance.Options.UseForeColor = True
        Me.ENDbutton.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.ENDbutton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ENDbutton.AppearanceHovered.Options.UseBackColor = True
        Me.ENDbutton.AppearanceHovered.Options.UseForeColor = True
        Me.ENDbutton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ENDbutton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ENDbutton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.ENDbutton.ImageOptions.ImageUri.Uri = "Cancel;Size16x16;GrayScaled"
        Me.ENDbutton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.ENDbutton.Location = New System.Drawing.Point(1006, 27)
        Me.ENDbutton.MaximumSize = New System.Drawing.Size(60, 60)
        Me.ENDbutton.MinimumSize = New System.Drawing.Size(60, 60)
        Me.ENDbutton.Name = "ENDbutton"
        Me.ENDbutton.Size = New System.Drawing.Size(60, 60)
        Me.ENDbutton.StyleController = Me.LayoutControl1
        Me.ENDbutton.TabIndex = 12
        Me.ENDbutton.Text = "END"
        '
        'SetupName
        '
        Me.SetupName.Appearance.BackColor = System.Drawing.Color.Teal
        Me.SetupName.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.SetupName.Appearance.ForeColor = System.Drawing.Color.White
        Me.SetupName.Appearance.Options.UseBackColor = True
        Me.SetupName.Appearance.Options.UseFont = True
        Me.SetupName.Appearance.Options.UseForeColor = True
        Me.SetupName.Appearance.Options.UseTextOptions = True
        Me.SetupName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SetupName.Location = New System.Drawing.Point(2, 2)
        Me.SetupName.MaximumSize = New System.Drawing.Size(0, 21)
        Me.SetupName.MinimumSize = New System.Drawing.Size(700, 21)
        Me.SetupName.Name = "SetupName"
        Me.SetupName.Padding = New System.Windows.Forms.Padding(2)
        Me.SetupName.Size = New System.Drawing.Size(1064, 21)
        Me.SetupName.StyleController = Me.LayoutControl1
        Me.SetupName.TabIndex = 7
        Me.SetupName.Text = "LabelControl1"
        '
        'InterferenceChart
        '
        Me.InterferenceChart.AllowFocus = False
        Me.InterferenceChart.Appearance.BackColor = System.Drawing.Color.White
        Me.InterferenceChart.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InterferenceChart.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.InterferenceChart.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterferenceChart.Appearance.Options.UseBackColor = True
        Me.InterferenceChart.Appearance.Options.UseBorderColor = True
        Me.InterferenceChart.Appearance.Options.UseFont = True
        Me.InterferenceChart.Appearance.Options.UseForeColor = True
        Me.InterferenceChart.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.InterferenceChart.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.InterferenceChart.AppearanceDisabled.Options.UseBackColor = True
        Me.InterferenceChart.AppearanceDisabled.Options.UseForeColor = True
        Me.InterferenceChart.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.InterferenceChart.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.InterferenceChart.AppearanceHovered.Options.UseBackColor = True
        Me.InterferenceChart.AppearanceHovered.Options.UseForeColor = True
        Me.InterferenceChart.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.InterferenceChart.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.InterferenceChart.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.InterferenceChart.AppearancePressed.Options.UseBackColor = True
        Me.InterferenceChart.AppearancePressed.Options.UseBorderColor = True
        Me.InterferenceChart.AppearancePressed.Options.UseForeColor = True
        Me.InterferenceChart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InterferenceChart.Location = New System.Drawing.Point(2, 27)
        Me.InterferenceChart.MaximumSize = New System.Drawing.Size(100, 60)
        Me.InterferenceChart.MinimumSize = New System.Drawing.Size(100, 60)
        Me.InterferenceChart.Name = "InterferenceChart"
        Me.InterferenceChart.Size = New System.Drawing.Size(100, 60)
        Me.InterferenceChart.StyleController = Me.LayoutControl1
        Me.InterferenceChart.TabIndex = 13
        Me.InterferenceChart.Text = "INTERFERENCE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHART"
        '
        'StatisticsButton
        '
        Me.StatisticsButton.AllowFocus = False
        Me.StatisticsButton.Appearance.BackColor = System.Drawing.Color.White
        Me.StatisticsButton.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.StatisticsButton.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.StatisticsButton.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.StatisticsButton.Appearance.Options.UseBackColor = True
        Me.StatisticsButton.Appearance.Options.UseBorderColor = True
        Me.StatisticsButton.Appearance.Options.UseFont = True
        Me.StatisticsButton.Appearance.Options.UseForeColor = True
        Me.StatisticsButton.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.StatisticsButton.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.StatisticsButton.AppearanceDisabled.Options.UseBackColor = True
        Me.StatisticsButton.AppearanceDisabled.Options.UseForeColor = True
        Me.StatisticsButton.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.StatisticsButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.StatisticsButton.AppearanceHovered.Options.UseBackColor = True
        Me.StatisticsButton.AppearanceHovered.Options.UseForeColor = True
        Me.StatisticsButton.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.StatisticsButton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.StatisticsButton.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.StatisticsButton.AppearancePressed.Options.UseBackColor = True
        Me.StatisticsButton.AppearancePressed.Options.UseBorderColor = True
        Me.StatisticsButton.AppearancePressed.Options.UseForeColor = True
        Me.StatisticsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StatisticsButton.Location = New System.Drawing.Point(634, 27)
        Me.StatisticsButton.MaximumSize = New System.Drawing.Size(140, 60)
        Me.StatisticsButton.MinimumSize = New System.Drawing.Size(0, 60)
        Me.StatisticsButton.Name = "StatisticsButton"
        Me.StatisticsButton.Size = New System.Drawing.Size(123, 60)
        Me.StatisticsButton.StyleController = Me.LayoutControl1
        Me.StatisticsButton.TabIndex = 13
        Me.StatisticsButton.Text = "DISPLAY STATISTICS"
        '
        'ExcessButton
        '
        Me.ExcessButton.AllowFocus = False
        Me.ExcessButton.Appearance.BackColor = System.Drawing.Color.White
        Me.ExcessButton.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ExcessButton.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.ExcessButton.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ExcessButton.Appearance.Options.UseBackColor = True
        Me.ExcessButton.Appearance.Options.UseBorderColor = True
        Me.ExcessButton.Appearance.Options.UseFont = True
        Me.ExcessButton.Appearance.Options.UseForeColor = True
        Me.ExcessButton.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.ExcessButton.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ExcessButton.AppearanceDisabled.Options.UseBackColor = True
        Me.ExcessButton.AppearanceDisabled.Options.UseForeColor = True
        Me.ExcessButton.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ExcessButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ExcessButton.AppearanceHovered.Options.UseBackColor = True
        Me.ExcessButton.AppearanceHovered.Options.UseForeColor = True
        Me.ExcessButton.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.ExcessButton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.ExcessButton.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ExcessButton.AppearancePressed.Options.UseBackColor = True
        Me.ExcessButton.AppearancePressed.Options.UseBorderColor = True
        Me.ExcessButton.AppearancePressed.Options.UseForeColor = True
        Me.ExcessButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExcessButton.Location = New System.Drawing.Point(106, 27)
        Me.ExcessButton.MaximumSize = New System.Drawing.Size(100, 60)
        Me.ExcessButton.MinimumSize = New System.Drawing.Size(100, 60)
        Me.ExcessButton.Name = "ExcessButton"
        Me.ExcessButton.Size = New System.Drawing.Size(100, 60)
        Me.ExcessButton.StyleController = Me.LayoutControl1
        Me.ExcessButton.TabIndex = 13
        Me.ExcessButton.Text = "EXCESS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHART"
        '
        'LinkParsButton
        '
        Me.LinkParsButton.AllowFocus = False
        Me.LinkParsButton.Appearance.BackColor = System.Drawing.Color.White
        Me.LinkParsButton.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LinkParsButton.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.LinkParsButton.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LinkParsButton.Appearance.Options.UseBackColor = True
        Me.LinkParsButton.Appearance.Options.UseBorderColor = True
        Me.LinkParsButton.Appearance.Options.UseFont = True
        Me.LinkParsButton.Appearance.Options.UseForeColor = True
        Me.LinkParsButton.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.LinkParsButton.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.LinkParsButton.AppearanceDisabled.Options.UseBackColor = True
        Me.LinkParsButton.AppearanceDisabled.Options.UseForeColor = True
        Me.LinkParsButton.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.LinkParsButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.LinkParsButton.AppearanceHovered.Options.UseBackColor = True
        Me.LinkParsButton.AppearanceHovered.Options.UseForeColor = True
        Me.LinkParsButton.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.LinkParsButton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.LinkParsButton.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.LinkParsButton.AppearancePressed.Options.UseBackColor = True
        Me.LinkParsButton.AppearancePressed.Options.UseBorderColor = True
        Me.LinkParsButton.AppearancePressed.Options.UseForeColor = True
        Me.LinkParsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkParsButton.Location = New System.Drawing.Point(210, 27)
        Me.LinkParsButton.MaximumSize = New System.Drawing.Size(100, 60)
        Me.LinkParsButton.MinimumSize = New System.Drawing.Size(100, 60)
        Me.LinkParsButton.Name = "LinkParsButton"
        Me.LinkParsButton.Size = New System.Drawing.Size(100, 60)
        Me.LinkParsButton.StyleController = Me.LayoutControl1
        Me.LinkParsButton.TabIndex = 13
        Me.LinkParsButton.Text = "LINK " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHART"
        '
        'FDPButton
        '
        Me.FDPButton.AllowFocus = False
        Me.FDPButton.Appearance.BackColor = System.Drawing.Color.White
        Me.FDPButton.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.FDPButton.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.FDPButton.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.FDPButton.Appearance.Options.UseBackColor = True
        Me.FDPButton.Appearance.Options.UseBorderColor = True
        Me.FDPButton.Appearance.Options.UseFont = True
        Me.FDPButton.Appearance.Options.UseForeColor = True
        Me.FDPButton.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.FDPButton.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.FDPButton.AppearanceDisabled.Options.UseBackColor = True
        Me.FDPButton.AppearanceDisabled.Options.UseForeColor = True
        Me.FDPButton.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.FDPButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.FDPButton.AppearanceHovered.Options.UseBackColor = True
        Me.FDPButton.AppearanceHovered.Options.UseForeColor = True
        Me.FDPButton.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.FDPButton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.FDPButton.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.FDPButton.AppearancePressed.Options.UseBackColor = True
        Me.FDPButton.AppearancePressed.Options.UseBorderColor = True
        Me.FDPButton.AppearancePressed.Options.UseForeColor = True
        Me.FDPButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FDPButton.Location = New System.Drawing.Point(418, 27)
        Me.FDPButton.MaximumSize = New System.Drawing.Size(100, 60)
        Me.FDPButton.MinimumSize = New System.Drawing.Size(100, 60)
        Me.FDPButton.Name = "FDPButton"
        Me.FDPButton.Size = New System.Drawing.Size(100, 60)
        Me.FDPButton.StyleController = Me.LayoutControl1
        Me.FDPButton.TabIndex = 13
        Me.FDPButton.Text = "FSS FDP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHART"
        '
        'LineSeparator
        '
        Me.LineSeparator.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LineSeparator.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.LineSeparator.Appearance.ForeColor = System.Drawing.Color.White
        Me.LineSeparator.Appearance.Options.UseBackColor = True
        Me.LineSeparator.Appearance.Options.UseFont = True
        Me.LineSeparator.Appearance.Options.UseForeColor = True
        Me.LineSeparator.Appearance.Options.UseTextOptions = True
        Me.LineSeparator.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LineSeparator.Location = New System.Drawing.Point(2, 91)
        Me.LineSeparator.MaximumSize = New System.Drawing.Size(0, 2)
        Me.LineSeparator.MinimumSize = New System.Drawing.Size(700, 2)
        Me.LineSeparator.Name = "LineSeparator"
        Me.LineSeparator.Padding = New System.Windows.Forms.Padding(2)
        Me.LineSeparator.Size = New System.Drawing.Size(1064, 2)
        Me.LineSeparator.StyleController = Me.LayoutControl1
        Me.LineSeparator.TabIndex = 7
        '
        'Display363
        '
        Me.Display363.AllowFocus = False
        Me.Display363.Appearance.BackColor = System.Drawing.Color.White
        Me.Display363.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Display363.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.Display363.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Display363.Appearance.Options.UseBackColor = True
        Me.Display363.Appearance.Options.UseBorderColor = True
        Me.Display363.Appearance.Options.UseFont = True
        Me.Display363.Appearance.Options.UseForeColor = True
        Me.Display363.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.Display363.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.Display363.AppearanceDisabled.Options.UseBackColor = True
        Me.Display363.AppearanceDisabled.Options.UseForeColor = True
        Me.Display363.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.Display363.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Display363.AppearanceHovered.Options.UseBackColor = True
        Me.Display363.AppearanceHovered.Options.UseForeColor = True
        Me.Display363.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.Display363.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.Display363.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Display363.AppearancePressed.Options.UseBackColor = True
        Me.Display363.AppearancePressed.Options.UseBorderColor = True
        Me.Display363.AppearancePressed.Options.UseForeColor = True
        Me.Display363.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Display363.Location = New System.Drawing.Point(522, 27)
        Me.Display363.MaximumSize = New System.Drawing.Size(100, 60)
        Me.Display363.MinimumSize = New System.Drawing.Size(100, 60)
        Me.Display363.Name = "Display363"
        Me.Display363.Size = New System.Drawing.Size(100, 60)
        Me.Display363.StyleController = Me.LayoutControl1
        Me.Display363.TabIndex = 13
        Me.Display363.Text = "363 Statistics" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHART"
        '
        'Print1
        '
        Me.Print1.AllowFocus = False
        Me.Print1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Print1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Print1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print1.Appearance.ForeColor = System.Drawing.Color.White
        Me.Print1.Appearance.Options.UseBackColor = True
        Me.Print1.Appearance.Options.UseBorderColor = True
        Me.Print1.Appearance.Options.UseFont = True
        Me.Print1.Appearance.Options.UseForeColor = True
        Me.Print1.AppearanceHovered.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Print1.AppearanceHovered.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.Print1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Print1.AppearanceHovered.Options.UseBackColor = True
        Me.Print1.AppearanceHovered.Options.UseBorderColor = True
        Me.Print1.AppearanceHovered.Options.UseForeColor = True
        Me.Print1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print1.ImageOptions.Image = CType(resources.GetObject("Print1.ImageOptions.Image"), System.Drawing.Image)
        Me.Print1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.Print1.Location = New System.Drawing.Point(974, 27)
        Me.Print1.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print1.MinimumSize = New System.Drawing.Size(26, 60)
        Me.Print1.Name = "Print1"
        Me.Print1.Size = New System.Drawing.Size(26, 60)
        Me.Print1.StyleController = Me.LayoutControl1
        Me.Print1.TabIndex = 12
        Me.Print1.Text = "PRINT"
        Me.Print1.ToolTip = "Print the summary file"
        '
        'DisplaySpherical
        '
        Me.DisplaySpherical.AllowFocus = False
        Me.DisplaySpherical.Appearance.BackColor = System.Drawing.Color.White
        Me.DisplaySpherical.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DisplaySpherical.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.DisplaySpherical.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.DisplaySpherical.Appearance.Options.UseBackColor = True
        Me.DisplaySpherical.Appearance.Options.UseBorderColor = True
        Me.DisplaySpherical.Appearance.Options.UseFont = True
        Me.DisplaySpherical.Appearance.Options.UseForeColor = True
        Me.DisplaySpherical.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.DisplaySpherical.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.DisplaySpherical.AppearanceDisabled.Options.UseBackColor = True
        Me.DisplaySpherical.AppearanceDisabled.Options.UseForeColor = True
        Me.DisplaySpherical.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.DisplaySpherical.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DisplaySpherical.AppearanceHovered.Options.UseBackColor = True
        Me.DisplaySpherical.AppearanceHovered.Options.UseForeColor = True
        Me.DisplaySpherical.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.DisplaySpherical.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.DisplaySpherical.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.DisplaySpherical.AppearancePressed.Options.UseBackColor = True
        Me.DisplaySpherical.AppearancePressed.Options.UseBorderColor = True
        Me.DisplaySpherical.AppearancePressed.Options.UseForeColor = True
        Me.DisplaySpherical.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DisplaySpherical.Location = New System.Drawing.Point(314, 59)
        Me.DisplaySpherical.MaximumSize = New System.Drawing.Size(100, 28)
        Me.DisplaySpherical.MinimumSize = New System.Drawing.Size(100, 28)
        Me.DisplaySpherical.Name = "DisplaySpherical"
        Me.DisplaySpherical.Size = New System.Drawing.Size(100, 28)
        Me.DisplaySpherical.StyleController = Me.LayoutControl1
        Me.DisplaySpherical.TabIndex = 13
        Me.DisplaySpherical.Text = "3D DISPLAY"
        '
        'Display2dMap
        '
        Me.Display2dMap.AllowFocus = False
        Me.Display2dMap.Appearance.BackColor = System.Drawing.Color.White
        Me.Display2dMap.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Display2dMap.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.Display2dMap.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Display2dMap.Appearance.Options.UseBackColor = True
        Me.Display2dMap.Appearance.Options.UseBorderColor = True
        Me.Display2dMap.Appearance.Options.UseFont = True
        Me.Display2dMap.Appearance.Options.UseForeColor = True
        Me.Display2dMap.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.Display2dMap.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.Display2dMap.AppearanceDisabled.Options.UseBackColor = True
        Me.Display2dMap.AppearanceDisabled.Options.UseForeColor = True
        Me.Display2dMap.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.Display2dMap.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Display2dMap.AppearanceHovered.Options.UseBackColor = True
        Me.Display2dMap.AppearanceHovered.Options.UseForeColor = True
        Me.Display2dMap.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.Display2dMap.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.Display2dMap.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Display2dMap.AppearancePressed.Options.UseBackColor = True
        Me.Display2dMap.AppearancePressed.Options.UseBorderColor = True
        Me.Display2dMap.AppearancePressed.Options.UseForeColor = True
        Me.Display2dMap.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Display2dMap.Location = New System.Drawing.Point(314, 27)
        Me.Display2dMap.MaximumSize = New System.Drawing.Size(100, 28)
        Me.Display2dMap.MinimumSize = New System.Drawing.Size(100, 28)
        Me.Display2dMap.Name = "Display2dMap"
        Me.Display2dMap.Size = New System.Drawing.Size(100, 28)
        Me.Display2dMap.StyleController = Me.LayoutControl1
        Me.Display2dMap.TabIndex = 13
        Me.Display2dMap.Text = "2D DISPLAY"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Root})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1068, 651)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'Root
        '
        Me.Root.CustomizationFormText = "Root"
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.item0})
        Me.Root.Location = New System.Drawing.Point(0, 0)
        Me.Root.Name = "item0"
        Me.Root.OptionsItemText.TextToControlDistance = 5
        Me.Root.Size = New System.Drawing.Size(1068, 651)
        Me.Root.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.Root.Text = "Root"
        Me.Root.TextVisible = False
        '
        'item0
        '
        Me.item0.CustomizationFormText = "Root"
        Me.item0.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.item0.GroupBordersVisible = False
        Me.item0.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGCharts, Me.LCIName, Me.LCIPanel, Me.LCISTATS, Me.EmptySpaceItem4, Me.LCIline, Me.LCIBreak, Me.LCISIMfile, Me.LCI363, Me.LCIAntennaPatterns4, Me.LCISIMfile1})
        Me.item0.Location = New System.Drawing.Point(0, 0)
        Me.item0.Name = "item1"
        Me.item0.OptionsItemText.TextToControlDistance = 5
        Me.item0.Size = New System.Drawing.Size(1068, 651)
        Me.item0.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.item0.Text = "item0"
        Me.item0.TextVisible = False
        '
        'LCGCharts
        '
        Me.LCGCharts.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGCharts.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LCGCharts.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGCharts.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGCharts.AppearanceGroup.Options.UseFont = True
        Me.LCGCharts.AppearanceGroup.Options.UseForeColor = True
        Me.LCGCharts.CaptionImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGCharts.CaptionImageOptions.Image = CType(resources.GetObject("LCGCharts.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.LCGCharts.GroupBordersVisible = False
        Me.LCGCharts.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCICDF, Me.LCIExcessChart, Me.LCIFDP, Me.LCILink, Me.LCISpherical, Me.LCISubtrack})
        Me.LCGCharts.Location = New System.Drawing.Point(0, 25)
        Me.LCGCharts.Name = "LCGCharts"
        Me.LCGCharts.OptionsItemText.TextToControlDistance = 5
        Me.LCGCharts.Size = New System.Drawing.Size(520, 64)
        Me.LCGCharts.Text = "Charts"
        '
        'LCICDF
        '
        Me.LCICDF.Control = Me.InterferenceChart
        Me.LCICDF.CustomizationFormText = "LayoutControlItem2"
        Me.LCICDF.Location = New System.Drawing.Point(0, 0)
        Me.LCICDF.Name = "LCICDF"
        Me.LCICDF.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICDF.Size = New System.Drawing.Size(104, 64)
        Me.LCICDF.Text = "LayoutControlItem2"
        Me.LCICDF.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICDF.TextVisible = False
        '
        'LCIExcessChart
        '
        Me.LCIExcessChart.Control = Me.ExcessButton
        Me.LCIExcessChart.CustomizationFormText = "LayoutControlItem2"
        Me.LCIExcessChart.Location = New System.Drawing.Point(104, 0)
        Me.LCIExcessChart.Name = "LCIExcessChart"
        Me.LCIExcessChart.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIExcessChart.Size = New System.Drawing.Size(104, 64)
        Me.LCIExcessChart.Text = "LayoutControlItem2"
        Me.LCIExcessChart.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIExcessChart.TextVisible = False
        '
        'LCIFDP
        '
        Me.LCIFDP.Control = Me.FDPButton
        Me.LCIFDP.CustomizationFormText = "LayoutControlItem2"
        Me.LCIFDP.Location = New System.Drawing.Point(416, 0)
        Me.LCIFDP.Name = "LCIFDP"
        Me.LCIFDP.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIFDP.Size = New System.Drawing.Size(104, 64)
        Me.LCIFDP.Text = "LayoutControlItem2"
        Me.LCIFDP.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIFDP.TextVisible = False
        '
        'LCILink
        '
        Me.LCILink.Control = Me.LinkParsButton
        Me.LCILink.CustomizationFormText = "LayoutControlItem2"
        Me.LCILink.Location = New System.Drawing.Point(208, 0)
        Me.LCILink.MaxSize = New System.Drawing.Size(104, 0)
        Me.LCILink.MinSize = New System.Drawing.Size(104, 1)
        Me.LCILink.Name = "LCILink"
        Me.LCILink.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILink.Size = New System.Drawing.Size(104, 64)
        Me.LCILink.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILink.Text = "LayoutControlItem2"
        Me.LCILink.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILink.TextVisible = False
        '
        'LCISpherical
        '
        Me.LCISpherical.Control = Me.DisplaySpherical
        Me.LCISpherical.CustomizationFormText = "LayoutControlItem2"
        Me.LCISpherical.Location = New System.Drawing.Point(312, 32)
        Me.LCISpherical.Name = "LCISpherical"
        Me.LCISpherical.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISpherical.Size = New System.Drawing.Size(104, 32)
        Me.LCISpherical.Text = "LayoutControlItem2"
        Me.LCISpherical.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISpherical.TextVisible = False
        '
        'LCISubtrack
        '
        Me.LCISubtrack.Control = Me.Display2dMap
        Me.LCISubtrack.CustomizationFormText = "LayoutControlItem2"
        Me.LCISubtrack.Location = New System.Drawing.Point(312, 0)
        Me.LCISubtrack.Name = "LCISubtrack"
        Me.LCISubtrack.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISubtrack.Size = New System.Drawing.Size(104, 32)
        Me.LCISubtrack.Text = "LayoutControlItem2"
        Me.LCISubtrack.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISubtrack.TextVisible = False
        '
        'LCIName
        '
        Me.LCIName.Control = Me.SetupName
        Me.LCIName.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIName.CustomizationFormText = "LCIName"
        Me.LCIName.Location = New System.Drawing.Point(0, 0)
        Me.LCIName.MaxSize = New System.Drawing.Size(0, 25)
        Me.LCIName.MinSize = New System.Drawing.Size(362, 25)
        Me.LCIName.Name = "LCIName"
        Me.LCIName.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 6)
        Me.LCIName.Size = New System.Drawing.Size(1068, 25)
        Me.LCIName.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIName.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIName.TextVisible = False
        '
        'LCIPanel
        '
        Me.LCIPanel.Control = Me.Panel
        Me.LCIPanel.Location = New System.Drawing.Point(0, 93)
        Me.LCIPanel.Name = "LCIPanel"
        Me.LCIPanel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPanel.Size = New System.Drawing.Size(1068, 558)
        Me.LCIPanel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPanel.TextVisible = False
        '
        'LCISTATS
        '
        Me.LCISTATS.Control = Me.StatisticsButton
        Me.LCISTATS.CustomizationFormText = "LayoutControlItem2"
        Me.LCISTATS.Location = New System.Drawing.Point(632, 25)
        Me.LCISTATS.Name = "LCISTATS"
        Me.LCISTATS.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISTATS.Size = New System.Drawing.Size(127, 64)
        Me.LCISTATS.Text = "LayoutControlItem2"
        Me.LCISTATS.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISTATS.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(624, 25)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(3, 30)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(8, 64)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIline
        '
        Me.LCIline.Control = Me.LineSeparator
        Me.LCIline.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIline.CustomizationFormText = "LCIName"
        Me.LCIline.Location = New System.Drawing.Point(0, 89)
        Me.LCIline.MaxSize = New System.Drawing.Size(0, 4)
        Me.LCIline.MinSize = New System.Drawing.Size(362, 4)
        Me.LCIline.Name = "LCIline"
        Me.LCIline.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIline.Size = New System.Drawing.Size(1068, 4)
        Me.LCIline.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIline.Text = "LCIName"
        Me.LCIline.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIline.TextVisible = False
        '
        'LCIBreak
        '
        Me.LCIBreak.Control = Me.ENDbutton
        Me.LCIBreak.CustomizationFormText = "LayoutControlItem1"
        Me.LCIBreak.Location = New System.Drawing.Point(1004, 25)
        Me.LCIBreak.Name = "LCIBreak"
        Me.LCIBreak.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIBreak.Size = New System.Drawing.Size(64, 64)
        Me.LCIBreak.Text = "Break"
        Me.LCIBreak.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBreak.TextVisible = False
        '
        'LCISIMfile
        '
        Me.LCISIMfile.Control = Me.SIMfileButton
        Me.LCISIMfile.Location = New System.Drawing.Point(883, 25)
        Me.LCISIMfile.Name = "LCISIMfile"
        Me.LCISIMfile.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 2)
        Me.LCISIMfile.Size = New System.Drawing.Size(91, 64)
        Me.LCISIMfile.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISIMfile.TextVisible = False
        '
        'LCI363
        '
        Me.LCI363.Control = Me.Display363
        Me.LCI363.CustomizationFormText = "LayoutControlItem2"
        Me.LCI363.Location = New System.Drawing.Point(520, 25)
        Me.LCI363.Name = "LCI363"
        Me.LCI363.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCI363.Size = New System.Drawing.Size(104, 64)
        Me.LCI363.Text = "LayoutControlItem2"
        Me.LCI363.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI363.TextVisible = False
        '
        'LCIAntennaPatterns4
        '
        Me.LCIAntennaPatterns4.Control = Me.Print1
        Me.LCIAntennaPatterns4.CustomizationFormText = "LCISingleStep"
        Me.LCIAntennaPatterns4.Location = New System.Drawing.Point(974, 25)
        Me.LCIAntennaPatterns4.MaxSize = New System.Drawing.Size(32, 30)
        Me.LCIAntennaPatterns4.MinSize = New System.Drawing.Size(30, 28)
        Me.LCIAntennaPatterns4.Name = "LCIAntennaPatterns4"
        Me.LCIAntennaPatterns4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 4, 2, 2)
        Me.LCIAntennaPatterns4.Size = New System.Drawing.Size(30, 64)
        Me.LCIAntennaPatterns4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAntennaPatterns4.Text = "LCISingleStep"
        Me.LCIAntennaPatterns4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns4.TextVisible = False
        '
        'OutputFolder
        '
        Me.OutputFolder.AllowFocus = False
        Me.OutputFolder.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.OutputFolder.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.OutputFolder.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.OutputFolder.Appearance.ForeColor = System.Drawing.Color.White
        Me.OutputFolder.Appearance.Options.UseBackColor = True
        Me.OutputFolder.Appearance.Options.UseBorderColor = True
        Me.OutputFolder.Appearance.Options.UseFont = True
        Me.OutputFolder.Appearance.Options.UseForeColor = True
        Me.OutputFolder.AppearanceHovered.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OutputFolder.AppearanceHovered.Options.UseBackColor = True
        Me.OutputFolder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OutputFolder.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.OutputFolder.ImageOptions.Image = CType(resources.GetObject("SIMfileButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.OutputFolder.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.OutputFolder.ImageOptions.ImageToTextIndent = 0
        Me.OutputFolder.Location = New System.Drawing.Point(761, 27)
        Me.OutputFolder.MaximumSize = New System.Drawing.Size(120, 32)
        Me.OutputFolder.MinimumSize = New System.Drawing.Size(120, 60)
        Me.OutputFolder.Name = "OutputFolder"
        Me.OutputFolder.Size = New System.Drawing.Size(120, 60)
        Me.OutputFolder.StyleController = Me.LayoutControl1
        Me.OutputFolder.TabIndex = 16
        Me.OutputFolder.Text = "RESULTS FOLDER"
        '
        'LCISIMfile1
        '
        Me.LCISIMfile1.Control = Me.OutputFolder
        Me.LCISIMfile1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCISIMfile1.CustomizationFormText = "LCISIMfile"
        Me.LCISIMfile1.Location = New System.Drawing.Point(759, 25)
        Me.LCISIMfile1.MaxSize = New System.Drawing.Size(124, 0)
        Me.LCISIMfile1.MinSize = New System.Drawing.Size(124, 64)
        Me.LCISIMfile1.Name = "LCISIMfile1"
        Me.LCISIMfile1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISIMfile1.Size = New System.Drawing.Size(124, 64)
        Me.LCISIMfile1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISIMfile1.Text = "LCISIMfile"
        Me.LCISIMfile1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISIMfile1.TextVisible = False
        '
        'SummaryDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1068, 651)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("SummaryDisplay.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.Name = "SummaryDisplay"
        Me.Text = "Simulation Results Summary Dashboard"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.item0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGCharts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIExcessChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFDP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISpherical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISubtrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISTATS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIline, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBreak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISIMfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISIMfile1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents item0 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCGCharts As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ENDbutton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SetupName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Panel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIPanel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents InterferenceChart As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCICDF As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents StatisticsButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCISTATS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ExcessButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCIExcessChart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LinkParsButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCILink As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FDPButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCIFDP As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LineSeparator As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIline As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIBreak As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SIMfileButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISIMfile As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Display363 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCI363 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Print1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIAntennaPatterns4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DisplaySpherical As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Display2dMap As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCISpherical As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISubtrack As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents OutputFolder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISIMfile1 As DevExpress.XtraLayout.LayoutControlItem
End Class
