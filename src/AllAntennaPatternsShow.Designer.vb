Imports DevExpress.Utils.Svg
Imports DevExpress.XtraLayout.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AllAntennaPatternsShow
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
        Dim ChartTitle2 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.UncheckAllButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckAllButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.AntennaChart = New DevExpress.XtraCharts.ChartControl()
        Me.MaxGain = New DevExpress.XtraEditors.TextEdit()
        Me.Diameter = New DevExpress.XtraEditors.TextEdit()
        Me.Efficiency = New DevExpress.XtraEditors.TextEdit()
        Me.LN672 = New DevExpress.XtraEditors.TextEdit()
        Me.SurfaceAccuracy = New DevExpress.XtraEditors.TextEdit()
        Me.LF672 = New DevExpress.XtraEditors.TextEdit()
        Me.Frequency = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMaxGain = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDiameter = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEfficiency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILN672 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISurfaceAcc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILF672 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFrequency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.AntennaChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxGain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Diameter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Efficiency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LN672.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurfaceAccuracy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LF672.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMaxGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDiameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEfficiency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILN672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISurfaceAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILF672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.UncheckAllButton)
        Me.LayoutControl1.Controls.Add(Me.CheckAllButton)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Controls.Add(Me.AntennaChart)
        Me.LayoutControl1.Controls.Add(Me.MaxGain)
        Me.LayoutControl1.Controls.Add(Me.Diameter)
        Me.LayoutControl1.Controls.Add(Me.Efficiency)
        Me.LayoutControl1.Controls.Add(Me.LN672)
        Me.LayoutControl1.Controls.Add(Me.SurfaceAccuracy)
        Me.LayoutControl1.Controls.Add(Me.LF672)
        Me.LayoutControl1.Controls.Add(Me.Frequency)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(964, 499)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'UncheckAllButton
        '
        Me.UncheckAllButton.Appearance.BackColor = System.Drawing.Color.Red
        Me.UncheckAllButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.UncheckAllButton.Appearance.Options.UseBackColor = True
        Me.UncheckAllButton.Appearance.Options.UseForeColor = True
        Me.UncheckAllButton.Location = New System.Drawing.Point(882, 405)
        Me.UncheckAllButton.Name = "UncheckAllButton"
        Me.UncheckAllButton.Size = New System.Drawing.Size(77, 20)
        Me.UncheckAllButton.StyleController = Me.LayoutControl1
        Me.UncheckAllButton.TabIndex = 17
        Me.UncheckAllButton.Text = "UncheckAll"
        '
        'CheckAllButton
        '
        Me.CheckAllButton.Appearance.BackColor = System.Drawing.Color.Green
        Me.CheckAllButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CheckAllButton.Appearance.Options.UseBackColor = True
        Me.CheckAllButton.Appearance.Options.UseForeColor = True
        Me.CheckAllButton.Location = New System.Drawing.Point(823, 405)
        Me.CheckAllButton.Name = "CheckAllButton"
        Me.CheckAllButton.Size = New System.Drawing.Size(49, 20)
        Me.CheckAllButton.StyleController = Me.LayoutControl1
        Me.CheckAllButton.TabIndex = 16
        Me.CheckAllButton.Text = "CheckAll"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(823, 435)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(136, 59)
        Me.SimpleButton1.StyleController = Me.LayoutControl1
        Me.SimpleButton1.TabIndex = 15
        Me.SimpleButton1.Text = "REFRESH"
        '
        'AntennaChart
        '
        Me.AntennaChart.Legend.Name = "Default Legend"
        Me.AntennaChart.Location = New System.Drawing.Point(5, 5)
        Me.AntennaChart.Name = "AntennaChart"
        Me.AntennaChart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.AntennaChart.Size = New System.Drawing.Size(954, 390)
        Me.AntennaChart.TabIndex = 4
        ChartTitle2.Text = "Antenna Patterns"
        Me.AntennaChart.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle2})
        '
        'MaxGain
        '
        Me.MaxGain.Location = New System.Drawing.Point(211, 417)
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
        Me.MaxGain.Size = New System.Drawing.Size(206, 20)
        Me.MaxGain.StyleController = Me.LayoutControl1
        Me.MaxGain.TabIndex = 14
        '
        'Diameter
        '
        Me.Diameter.Location = New System.Drawing.Point(421, 417)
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
        Me.Diameter.Size = New System.Drawing.Size(204, 20)
        Me.Diameter.StyleController = Me.LayoutControl1
        Me.Diameter.TabIndex = 13
        '
        'Efficiency
        '
        Me.Efficiency.Location = New System.Drawing.Point(629, 417)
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
        Me.Efficiency.Size = New System.Drawing.Size(187, 20)
        Me.Efficiency.StyleController = Me.LayoutControl1
        Me.Efficiency.TabIndex = 12
        '
        'LN672
        '
        Me.LN672.Location = New System.Drawing.Point(2, 475)
        Me.LN672.Name = "LN672"
        Me.LN672.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LN672.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LN672.Properties.Appearance.Options.UseBackColor = True
        Me.LN672.Properties.Appearance.Options.UseBorderColor = True
        Me.LN672.Properties.Appearance.Options.UseTextOptions = True
        Me.LN672.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LN672.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LN672.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.LN672.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LN672.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.LN672.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LN672.Size = New System.Drawing.Size(274, 20)
        Me.LN672.StyleController = Me.LayoutControl1
        Me.LN672.TabIndex = 14
        '
        'SurfaceAccuracy
        '
        Me.SurfaceAccuracy.Location = New System.Drawing.Point(280, 475)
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
        Me.SurfaceAccuracy.Size = New System.Drawing.Size(276, 20)
        Me.SurfaceAccuracy.StyleController = Me.LayoutControl1
        Me.SurfaceAccuracy.TabIndex = 14
        '
        'LF672
        '
        Me.LF672.Location = New System.Drawing.Point(560, 475)
        Me.LF672.Name = "LF672"
        Me.LF672.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LF672.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LF672.Properties.Appearance.Options.UseBackColor = True
        Me.LF672.Properties.Appearance.Options.UseBorderColor = True
        Me.LF672.Properties.Appearance.Options.UseTextOptions = True
        Me.LF672.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LF672.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LF672.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.LF672.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LF672.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.LF672.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LF672.Size = New System.Drawing.Size(256, 20)
        Me.LF672.StyleController = Me.LayoutControl1
        Me.LF672.TabIndex = 14
        '
        'Frequency
        '
        Me.Frequency.Location = New System.Drawing.Point(2, 417)
        Me.Frequency.Name = "Frequency"
        Me.Frequency.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Frequency.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Frequency.Properties.Appearance.Options.UseBackColor = True
        Me.Frequency.Properties.Appearance.Options.UseBorderColor = True
        Me.Frequency.Properties.Appearance.Options.UseTextOptions = True
        Me.Frequency.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Frequency.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Frequency.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Frequency.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Frequency.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Frequency.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Frequency.Size = New System.Drawing.Size(205, 20)
        Me.Frequency.StyleController = Me.LayoutControl1
        Me.Frequency.TabIndex = 14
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
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LCIMaxGain, Me.LCIDiameter, Me.LCIEfficiency, Me.LCILN672, Me.LCISurfaceAcc, Me.LCILF672, Me.LCIFrequency, Me.EmptySpaceItem2, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(964, 499)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.AntennaChart
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(110, 30)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(964, 400)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCIMaxGain
        '
        Me.LCIMaxGain.Control = Me.MaxGain
        Me.LCIMaxGain.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCIMaxGain.Location = New System.Drawing.Point(209, 400)
        Me.LCIMaxGain.MinSize = New System.Drawing.Size(77, 39)
        Me.LCIMaxGain.Name = "LCIMaxGain"
        Me.LCIMaxGain.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMaxGain.Size = New System.Drawing.Size(210, 47)
        Me.LCIMaxGain.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMaxGain.Text = "Max Gain [dBi]"
        Me.LCIMaxGain.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIMaxGain.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMaxGain.TextSize = New System.Drawing.Size(69, 13)
        Me.LCIMaxGain.TextToControlDistance = 2
        '
        'LCIDiameter
        '
        Me.LCIDiameter.Control = Me.Diameter
        Me.LCIDiameter.CustomizationFormText = "Diameter [m]"
        Me.LCIDiameter.Location = New System.Drawing.Point(419, 400)
        Me.LCIDiameter.MinSize = New System.Drawing.Size(66, 39)
        Me.LCIDiameter.Name = "LCIDiameter"
        Me.LCIDiameter.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDiameter.Size = New System.Drawing.Size(208, 47)
        Me.LCIDiameter.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDiameter.Text = "Diameter [m]"
        Me.LCIDiameter.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIDiameter.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDiameter.TextSize = New System.Drawing.Size(62, 13)
        Me.LCIDiameter.TextToControlDistance = 2
        '
        'LCIEfficiency
        '
        Me.LCIEfficiency.Control = Me.Efficiency
        Me.LCIEfficiency.CustomizationFormText = "Efficiency"
        Me.LCIEfficiency.Location = New System.Drawing.Point(627, 400)
        Me.LCIEfficiency.MinSize = New System.Drawing.Size(72, 39)
        Me.LCIEfficiency.Name = "LCIEfficiency"
        Me.LCIEfficiency.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEfficiency.Size = New System.Drawing.Size(191, 47)
        Me.LCIEfficiency.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEfficiency.Text = "Efficiency [%]"
        Me.LCIEfficiency.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIEfficiency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEfficiency.TextSize = New System.Drawing.Size(68, 13)
        Me.LCIEfficiency.TextToControlDistance = 2
        '
        'LCILN672
        '
        Me.LCILN672.Control = Me.LN672
        Me.LCILN672.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCILN672.Location = New System.Drawing.Point(0, 458)
        Me.LCILN672.MinSize = New System.Drawing.Size(54, 39)
        Me.LCILN672.Name = "LCILN672"
        Me.LCILN672.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILN672.Size = New System.Drawing.Size(278, 41)
        Me.LCILN672.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILN672.Text = "LN672"
        Me.LCILN672.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCILN672.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILN672.TextSize = New System.Drawing.Size(30, 13)
        Me.LCILN672.TextToControlDistance = 2
        '
        'LCISurfaceAcc
        '
        Me.LCISurfaceAcc.Control = Me.SurfaceAccuracy
        Me.LCISurfaceAcc.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCISurfaceAcc.Location = New System.Drawing.Point(278, 458)
        Me.LCISurfaceAcc.MinSize = New System.Drawing.Size(88, 39)
        Me.LCISurfaceAcc.Name = "LCISurfaceAcc"
        Me.LCISurfaceAcc.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISurfaceAcc.Size = New System.Drawing.Size(280, 41)
        Me.LCISurfaceAcc.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISurfaceAcc.Text = "Surface Accuracy"
        Me.LCISurfaceAcc.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCISurfaceAcc.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCISurfaceAcc.TextSize = New System.Drawing.Size(84, 13)
        Me.LCISurfaceAcc.TextToControlDistance = 2
        '
        'LCILF672
        '
        Me.LCILF672.Control = Me.LF672
        Me.LCILF672.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCILF672.Location = New System.Drawing.Point(558, 458)
        Me.LCILF672.MinSize = New System.Drawing.Size(54, 39)
        Me.LCILF672.Name = "LCILF672"
        Me.LCILF672.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILF672.Size = New System.Drawing.Size(260, 41)
        Me.LCILF672.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILF672.Text = "LF672"
        Me.LCILF672.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCILF672.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILF672.TextSize = New System.Drawing.Size(29, 13)
        Me.LCILF672.TextToControlDistance = 2
        '
        'LCIFrequency
        '
        Me.LCIFrequency.Control = Me.Frequency
        Me.LCIFrequency.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCIFrequency.Location = New System.Drawing.Point(0, 400)
        Me.LCIFrequency.MinSize = New System.Drawing.Size(77, 39)
        Me.LCIFrequency.Name = "LCIFrequency"
        Me.LCIFrequency.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIFrequency.Size = New System.Drawing.Size(209, 47)
        Me.LCIFrequency.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIFrequency.Text = "Frequency [GHz]"
        Me.LCIFrequency.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIFrequency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIFrequency.TextSize = New System.Drawing.Size(81, 13)
        Me.LCIFrequency.TextToControlDistance = 2
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 447)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(818, 11)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.SimpleButton1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(818, 430)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(87, 30)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(146, 69)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CheckAllButton
        Me.LayoutControlItem3.Location = New System.Drawing.Point(818, 400)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(59, 30)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.UncheckAllButton
        Me.LayoutControlItem4.Location = New System.Drawing.Point(877, 400)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(87, 30)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'AllAntennaPatternsShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 499)
        Me.Controls.Add(Me.LayoutControl1)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "AllAntennaPatternsShow"
        Me.Text = "AllAntennaPatternsShow"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.AntennaChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxGain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Diameter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Efficiency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LN672.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurfaceAccuracy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LF672.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMaxGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDiameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEfficiency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILN672, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISurfaceAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILF672, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents AntennaChart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MaxGain As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Diameter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Efficiency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIMaxGain As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDiameter As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEfficiency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LN672 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SurfaceAccuracy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LF672 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCILN672 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISurfaceAcc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILF672 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Frequency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIFrequency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents UncheckAllButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckAllButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
