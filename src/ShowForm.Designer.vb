<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ShowForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ShowAntennaChart = New DevExpress.XtraEditors.CheckButton()
        Me.CloseAll = New DevExpress.XtraEditors.SimpleButton()
        Me.ShowSpectrumChart = New DevExpress.XtraEditors.CheckButton()
        Me.ShowSphericalChart = New DevExpress.XtraEditors.CheckButton()
        Me.ShowMapChart = New DevExpress.XtraEditors.CheckButton()
        Me.ShowMultipleStations = New DevExpress.XtraEditors.CheckButton()
        Me.ShowSubtrackChart = New DevExpress.XtraEditors.CheckButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIAntennaPatterns4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISpherical = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMultipleStations = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISpherical1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISpherical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMultipleStations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISpherical1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ShowAntennaChart)
        Me.LayoutControl1.Controls.Add(Me.CloseAll)
        Me.LayoutControl1.Controls.Add(Me.ShowSpectrumChart)
        Me.LayoutControl1.Controls.Add(Me.ShowSphericalChart)
        Me.LayoutControl1.Controls.Add(Me.ShowMapChart)
        Me.LayoutControl1.Controls.Add(Me.ShowMultipleStations)
        Me.LayoutControl1.Controls.Add(Me.ShowSubtrackChart)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1004, 30)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ShowAntennaChart
        '
        Me.ShowAntennaChart.Appearance.BackColor = System.Drawing.Color.White
        Me.ShowAntennaChart.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ShowAntennaChart.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowAntennaChart.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ShowAntennaChart.Appearance.Options.UseBackColor = True
        Me.ShowAntennaChart.Appearance.Options.UseBorderColor = True
        Me.ShowAntennaChart.Appearance.Options.UseFont = True
        Me.ShowAntennaChart.Appearance.Options.UseForeColor = True
        Me.ShowAntennaChart.AppearanceDisabled.BorderColor = System.Drawing.Color.Transparent
        Me.ShowAntennaChart.AppearanceDisabled.Options.UseBorderColor = True
        Me.ShowAntennaChart.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ShowAntennaChart.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ShowAntennaChart.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ShowAntennaChart.AppearanceHovered.Options.UseBackColor = True
        Me.ShowAntennaChart.AppearanceHovered.Options.UseBorderColor = True
        Me.ShowAntennaChart.AppearanceHovered.Options.UseForeColor = True
        Me.ShowAntennaChart.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.ShowAntennaChart.AppearancePressed.BorderColor = System.Drawing.Color.SteelBlue
        Me.ShowAntennaChart.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowAntennaChart.AppearancePressed.Options.UseBackColor = True
        Me.ShowAntennaChart.AppearancePressed.Options.UseBorderColor = True
        Me.ShowAntennaChart.AppearancePressed.Options.UseForeColor = True
        Me.ShowAntennaChart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowAntennaChart.Location = New System.Drawing.Point(0, 0)
        Me.ShowAntennaChart.MaximumSize = New System.Drawing.Size(206, 30)
        Me.ShowAntennaChart.MinimumSize = New System.Drawing.Size(160, 30)
        Me.ShowAntennaChart.Name = "ShowAntennaChart"
        Me.ShowAntennaChart.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.ShowAntennaChart.Size = New System.Drawing.Size(160, 30)
        Me.ShowAntennaChart.StyleController = Me.LayoutControl1
        Me.ShowAntennaChart.TabIndex = 13
        Me.ShowAntennaChart.Text = "ANTENNA PATTERNS"
        '
        'CloseAll
        '
        Me.CloseAll.AllowFocus = False
        Me.CloseAll.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CloseAll.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CloseAll.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseAll.Appearance.ForeColor = System.Drawing.Color.White
        Me.CloseAll.Appearance.Options.UseBackColor = True
        Me.CloseAll.Appearance.Options.UseBorderColor = True
        Me.CloseAll.Appearance.Options.UseFont = True
        Me.CloseAll.Appearance.Options.UseForeColor = True
        Me.CloseAll.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.CloseAll.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CloseAll.AppearanceHovered.Options.UseBackColor = True
        Me.CloseAll.AppearanceHovered.Options.UseForeColor = True
        Me.CloseAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseAll.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.CloseAll.ImageOptions.ImageUri.Uri = "Cancel;Size16x16;GrayScaled"
        Me.CloseAll.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CloseAll.Location = New System.Drawing.Point(901, 0)
        Me.CloseAll.MaximumSize = New System.Drawing.Size(103, 0)
        Me.CloseAll.MinimumSize = New System.Drawing.Size(103, 30)
        Me.CloseAll.Name = "CloseAll"
        Me.CloseAll.Size = New System.Drawing.Size(103, 30)
        Me.CloseAll.StyleController = Me.LayoutControl1
        Me.CloseAll.TabIndex = 12
        Me.CloseAll.Text = "CLOSE ALL"
        '
        'ShowSpectrumChart
        '
        Me.ShowSpectrumChart.Appearance.BackColor = System.Drawing.Color.White
        Me.ShowSpectrumChart.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ShowSpectrumChart.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowSpectrumChart.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ShowSpectrumChart.Appearance.Options.UseBackColor = True
        Me.ShowSpectrumChart.Appearance.Options.UseBorderColor = True
        Me.ShowSpectrumChart.Appearance.Options.UseFont = True
        Me.ShowSpectrumChart.Appearance.Options.UseForeColor = True
        Me.ShowSpectrumChart.AppearanceDisabled.BorderColor = System.Drawing.Color.Transparent
        Me.ShowSpectrumChart.AppearanceDisabled.Options.UseBorderColor = True
        Me.ShowSpectrumChart.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ShowSpectrumChart.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ShowSpectrumChart.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ShowSpectrumChart.AppearanceHovered.Options.UseBackColor = True
        Me.ShowSpectrumChart.AppearanceHovered.Options.UseBorderColor = True
        Me.ShowSpectrumChart.AppearanceHovered.Options.UseForeColor = True
        Me.ShowSpectrumChart.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.ShowSpectrumChart.AppearancePressed.BorderColor = System.Drawing.Color.SteelBlue
        Me.ShowSpectrumChart.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowSpectrumChart.AppearancePressed.Options.UseBackColor = True
        Me.ShowSpectrumChart.AppearancePressed.Options.UseBorderColor = True
        Me.ShowSpectrumChart.AppearancePressed.Options.UseForeColor = True
        Me.ShowSpectrumChart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowSpectrumChart.Location = New System.Drawing.Point(162, 0)
        Me.ShowSpectrumChart.MaximumSize = New System.Drawing.Size(206, 30)
        Me.ShowSpectrumChart.MinimumSize = New System.Drawing.Size(160, 30)
        Me.ShowSpectrumChart.Name = "ShowSpectrumChart"
        Me.ShowSpectrumChart.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.ShowSpectrumChart.Size = New System.Drawing.Size(160, 30)
        Me.ShowSpectrumChart.StyleController = Me.LayoutControl1
        Me.ShowSpectrumChart.TabIndex = 13
        Me.ShowSpectrumChart.Text = "SPECTRUM"
        '
        'ShowSphericalChart
        '
        Me.ShowSphericalChart.Appearance.BackColor = System.Drawing.Color.White
        Me.ShowSphericalChart.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ShowSphericalChart.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowSphericalChart.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ShowSphericalChart.Appearance.Options.UseBackColor = True
        Me.ShowSphericalChart.Appearance.Options.UseBorderColor = True
        Me.ShowSphericalChart.Appearance.Options.UseFont = True
        Me.ShowSphericalChart.Appearance.Options.UseForeColor = True
        Me.ShowSphericalChart.AppearanceDisabled.BorderColor = System.Drawing.Color.Transparent
        Me.ShowSphericalChart.AppearanceDisabled.Options.UseBorderColor = True
        Me.ShowSphericalChart.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ShowSphericalChart.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ShowSphericalChart.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ShowSphericalChart.AppearanceHovered.Options.UseBackColor = True
        Me.ShowSphericalChart.AppearanceHovered.Options.UseBorderColor = True
        Me.ShowSphericalChart.AppearanceHovered.Options.UseForeColor = True
        Me.ShowSphericalChart.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.ShowSphericalChart.AppearancePressed.BorderColor = System.Drawing.Color.SteelBlue
        Me.ShowSphericalChart.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowSphericalChart.AppearancePressed.Options.UseBackColor = True
        Me.ShowSphericalChart.AppearancePressed.Options.UseBorderColor = True
        Me.ShowSphericalChart.AppearancePressed.Options.UseForeColor = True
        Me.ShowSphericalChart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowSphericalChart.Location = New System.Drawing.Point(486, 0)
        Me.ShowSphericalChart.MaximumSize = New System.Drawing.Size(136, 30)
        Me.ShowSphericalChart.MinimumSize = New System.Drawing.Size(136, 30)
        Me.ShowSphericalChart.Name = "ShowSphericalChart"
        Me.ShowSphericalChart.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.ShowSphericalChart.Size = New System.Drawing.Size(136, 30)
        Me.ShowSphericalChart.StyleController = Me.LayoutControl1
        Me.ShowSphericalChart.TabIndex = 13
        Me.ShowSphericalChart.Text = "SPHERICAL"
        '
        'ShowMapChart
        '
        Me.ShowMapChart.Appearance.BackColor = System.Drawing.Color.White
        Me.ShowMapChart.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ShowMapChart.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowMapChart.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ShowMapChart.Appearance.Options.UseBackColor = True
        Me.ShowMapChart.Appearance.Options.UseBorderColor = True
        Me.ShowMapChart.Appearance.Options.UseFont = True
        Me.ShowMapChart.Appearance.Options.UseForeColor = True
        Me.ShowMapChart.AppearanceDisabled.BorderColor = System.Drawing.Color.Transparent
        Me.ShowMapChart.AppearanceDisabled.Options.UseBorderColor = True
        Me.ShowMapChart.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ShowMapChart.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ShowMapChart.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ShowMapChart.AppearanceHovered.Options.UseBackColor = True
        Me.ShowMapChart.AppearanceHovered.Options.UseBorderColor = True
        Me.ShowMapChart.AppearanceHovered.Options.UseForeColor = True
        Me.ShowMapChart.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.ShowMapChart.AppearancePressed.BorderColor = System.Drawing.Color.SteelBlue
        Me.ShowMapChart.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowMapChart.AppearancePressed.Options.UseBackColor = True
        Me.ShowMapChart.AppearancePressed.Options.UseBorderColor = True
        Me.ShowMapChart.AppearancePressed.Options.UseForeColor = True
        Me.ShowMapChart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowMapChart.Location = New System.Drawing.Point(324, 0)
        Me.ShowMapChart.MaximumSize = New System.Drawing.Size(206, 30)
        Me.ShowMapChart.MinimumSize = New System.Drawing.Size(160, 30)
        Me.ShowMapChart.Name = "ShowMapChart"
        Me.ShowMapChart.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.ShowMapChart.Size = New System.Drawing.Size(160, 30)
        Me.ShowMapChart.StyleController = Me.LayoutControl1
        Me.ShowMapChart.TabIndex = 13
        Me.ShowMapChart.Text = " MAP"
        '
        'ShowMultipleStations
        '
        Me.ShowMultipleStations.Appearance.BackColor = System.Drawing.Color.White
        Me.ShowMultipleStations.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ShowMultipleStations.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowMultipleStations.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ShowMultipleStations.Appearance.Options.UseBackColor = True
        Me.ShowMultipleStations.Appearance.Options.UseBorderColor = True
        Me.ShowMultipleStations.Appearance.Options.UseFont = True
        Me.ShowMultipleStations.Appearance.Options.UseForeColor = True
        Me.ShowMultipleStations.AppearanceDisabled.BorderColor = System.Drawing.Color.Transparent
        Me.ShowMultipleStations.AppearanceDisabled.Options.UseBorderColor = True
        Me.ShowMultipleStations.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ShowMultipleStations.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ShowMultipleStations.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ShowMultipleStations.AppearanceHovered.Options.UseBackColor = True
        Me.ShowMultipleStations.AppearanceHovered.Options.UseBorderColor = True
        Me.ShowMultipleStations.AppearanceHovered.Options.UseForeColor = True
        Me.ShowMultipleStations.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.ShowMultipleStations.AppearancePressed.BorderColor = System.Drawing.Color.SteelBlue
        Me.ShowMultipleStations.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowMultipleStations.AppearancePressed.Options.UseBackColor = True
        Me.ShowMultipleStations.AppearancePressed.Options.UseBorderColor = True
        Me.ShowMultipleStations.AppearancePressed.Options.UseForeColor = True
        Me.ShowMultipleStations.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowMultipleStations.Location = New System.Drawing.Point(763, 0)
        Me.ShowMultipleStations.MaximumSize = New System.Drawing.Size(136, 30)
        Me.ShowMultipleStations.MinimumSize = New System.Drawing.Size(136, 30)
        Me.ShowMultipleStations.Name = "ShowMultipleStations"
        Me.ShowMultipleStations.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.ShowMultipleStations.Size = New System.Drawing.Size(136, 30)
        Me.ShowMultipleStations.StyleController = Me.LayoutControl1
        Me.ShowMultipleStations.TabIndex = 13
        Me.ShowMultipleStations.Text = "STATIONS INFO"
        '
        'ShowSubtrackChart
        '
        Me.ShowSubtrackChart.Appearance.BackColor = System.Drawing.Color.White
        Me.ShowSubtrackChart.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ShowSubtrackChart.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowSubtrackChart.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ShowSubtrackChart.Appearance.Options.UseBackColor = True
        Me.ShowSubtrackChart.Appearance.Options.UseBorderColor = True
        Me.ShowSubtrackChart.Appearance.Options.UseFont = True
        Me.ShowSubtrackChart.Appearance.Options.UseForeColor = True
        Me.ShowSubtrackChart.AppearanceDisabled.BorderColor = System.Drawing.Color.Transparent
        Me.ShowSubtrackChart.AppearanceDisabled.Options.UseBorderColor = True
        Me.ShowSubtrackChart.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ShowSubtrackChart.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ShowSubtrackChart.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ShowSubtrackChart.AppearanceHovered.Options.UseBackColor = True
        Me.ShowSubtrackChart.AppearanceHovered.Options.UseBorderColor = True
        Me.ShowSubtrackChart.AppearanceHovered.Options.UseForeColor = True
        Me.ShowSubtrackChart.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.ShowSubtrackChart.AppearancePressed.BorderColor = System.Drawing.Color.SteelBlue
        Me.ShowSubtrackChart.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowSubtrackChart.AppearancePressed.Options.UseBackColor = True
        Me.ShowSubtrackChart.AppearancePressed.Options.UseBorderColor = True
        Me.ShowSubtrackChart.AppearancePressed.Options.UseForeColor = True
        Me.ShowSubtrackChart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowSubtrackChart.Location = New System.Drawing.Point(624, 0)
        Me.ShowSubtrackChart.MaximumSize = New System.Drawing.Size(136, 30)
        Me.ShowSubtrackChart.MinimumSize = New System.Drawing.Size(136, 30)
        Me.ShowSubtrackChart.Name = "ShowSubtrackChart"
        Me.ShowSubtrackChart.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.ShowSubtrackChart.Size = New System.Drawing.Size(136, 30)
        Me.ShowSubtrackChart.StyleController = Me.LayoutControl1
        Me.ShowSubtrackChart.TabIndex = 13
        Me.ShowSubtrackChart.Text = "SUBTRACK"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIAntennaPatterns4, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LCISpherical, Me.LCIMultipleStations, Me.LCISpherical1, Me.LayoutControlItem5})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1004, 30)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIAntennaPatterns4
        '
        Me.LCIAntennaPatterns4.Control = Me.CloseAll
        Me.LCIAntennaPatterns4.CustomizationFormText = "LCISingleStep"
        Me.LCIAntennaPatterns4.Location = New System.Drawing.Point(900, 0)
        Me.LCIAntennaPatterns4.Name = "LCIAntennaPatterns4"
        Me.LCIAntennaPatterns4.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 0, 0, 0)
        Me.LCIAntennaPatterns4.Size = New System.Drawing.Size(104, 30)
        Me.LCIAntennaPatterns4.Text = "LCISingleStep"
        Me.LCIAntennaPatterns4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns4.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ShowAntennaChart
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 1, 0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(161, 30)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.ShowSpectrumChart
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(161, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 0, 0)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(162, 30)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCISpherical
        '
        Me.LCISpherical.Control = Me.ShowSphericalChart
        Me.LCISpherical.CustomizationFormText = "LayoutControlItem1"
        Me.LCISpherical.Location = New System.Drawing.Point(485, 0)
        Me.LCISpherical.Name = "LCISpherical"
        Me.LCISpherical.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 0, 0)
        Me.LCISpherical.Size = New System.Drawing.Size(138, 30)
        Me.LCISpherical.Text = "LayoutControlItem1"
        Me.LCISpherical.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISpherical.TextVisible = False
        '
        'LCIMultipleStations
        '
        Me.LCIMultipleStations.Control = Me.ShowMultipleStations
        Me.LCIMultipleStations.CustomizationFormText = "LayoutControlItem1"
        Me.LCIMultipleStations.Location = New System.Drawing.Point(762, 0)
        Me.LCIMultipleStations.Name = "LCIMultipleStations"
        Me.LCIMultipleStations.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 0, 0)
        Me.LCIMultipleStations.Size = New System.Drawing.Size(138, 30)
        Me.LCIMultipleStations.Text = "LayoutControlItem1"
        Me.LCIMultipleStations.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMultipleStations.TextVisible = False
        '
        'LCISpherical1
        '
        Me.LCISpherical1.Control = Me.ShowSubtrackChart
        Me.LCISpherical1.CustomizationFormText = "LayoutControlItem1"
        Me.LCISpherical1.Location = New System.Drawing.Point(623, 0)
        Me.LCISpherical1.MaxSize = New System.Drawing.Size(139, 30)
        Me.LCISpherical1.MinSize = New System.Drawing.Size(139, 30)
        Me.LCISpherical1.Name = "LCISpherical1"
        Me.LCISpherical1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 0, 0)
        Me.LCISpherical1.Size = New System.Drawing.Size(139, 30)
        Me.LCISpherical1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISpherical1.Text = "LayoutControlItem1"
        Me.LCISpherical1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISpherical1.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.ShowMapChart
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(323, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 0, 0)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(162, 30)
        Me.LayoutControlItem5.Text = "LayoutControlItem1"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'ShowForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 30)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ShowForm"
        Me.Text = "ShowForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISpherical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMultipleStations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISpherical1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CloseAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIAntennaPatterns4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ShowAntennaChart As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ShowSpectrumChart As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ShowSphericalChart As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISpherical As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ShowMapChart As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ShowMultipleStations As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCIMultipleStations As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ShowSubtrackChart As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCISpherical1 As DevExpress.XtraLayout.LayoutControlItem
End Class
