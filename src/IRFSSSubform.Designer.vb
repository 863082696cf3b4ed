<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IRFSSSubform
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
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Terrestrial = New DevExpress.XtraEditors.CheckButton()
        Me.Maritime = New DevExpress.XtraEditors.CheckButton()
        Me.Uniform = New DevExpress.XtraEditors.CheckButton()
        Me.Gaussian = New DevExpress.XtraEditors.CheckButton()
        Me.Linear = New DevExpress.XtraEditors.CheckButton()
        Me.Squared = New DevExpress.XtraEditors.CheckButton()
        Me.ManualDist = New DevExpress.XtraEditors.CheckButton()
        Me.Kdist = New DevExpress.XtraEditors.TextEdit()
        Me.LCGMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGDistribution = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIUniform = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Manual = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINadirTiltAngle1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGaussian = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILinear = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISquared = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGSettings = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCITerrestrial = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIButterworth1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Kdist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDistribution, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIUniform, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Manual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINadirTiltAngle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGaussian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILinear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISquared, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITerrestrial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButterworth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.Terrestrial)
        Me.LayoutControl1.Controls.Add(Me.Maritime)
        Me.LayoutControl1.Controls.Add(Me.Uniform)
        Me.LayoutControl1.Controls.Add(Me.Gaussian)
        Me.LayoutControl1.Controls.Add(Me.Linear)
        Me.LayoutControl1.Controls.Add(Me.Squared)
        Me.LayoutControl1.Controls.Add(Me.ManualDist)
        Me.LayoutControl1.Controls.Add(Me.Kdist)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LCGMain
        Me.LayoutControl1.Size = New System.Drawing.Size(280, 420)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Terrestrial
        '
        Me.Terrestrial.AllowFocus = False
        Me.Terrestrial.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.Terrestrial.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.Terrestrial.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Terrestrial.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terrestrial.Appearance.ForeColor = System.Drawing.Color.White
        Me.Terrestrial.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Terrestrial.Appearance.Options.UseBackColor = True
        Me.Terrestrial.Appearance.Options.UseBorderColor = True
        Me.Terrestrial.Appearance.Options.UseFont = True
        Me.Terrestrial.Appearance.Options.UseForeColor = True
        Me.Terrestrial.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.Terrestrial.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Terrestrial.AppearanceDisabled.Options.UseBackColor = True
        Me.Terrestrial.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.Terrestrial.AppearancePressed.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Terrestrial.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Terrestrial.AppearancePressed.Options.UseBackColor = True
        Me.Terrestrial.AppearancePressed.Options.UseForeColor = True
        Me.Terrestrial.Checked = True
        Me.Terrestrial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Terrestrial.Location = New System.Drawing.Point(5, 22)
        Me.Terrestrial.MaximumSize = New System.Drawing.Size(133, 44)
        Me.Terrestrial.MinimumSize = New System.Drawing.Size(133, 44)
        Me.Terrestrial.Name = "Terrestrial"
        Me.Terrestrial.Size = New System.Drawing.Size(133, 44)
        Me.Terrestrial.StyleController = Me.LayoutControl1
        Me.Terrestrial.TabIndex = 14
        Me.Terrestrial.Text = "TERRESTRIAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "STATIONS"
        '
        'Maritime
        '
        Me.Maritime.AllowFocus = False
        Me.Maritime.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.Maritime.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.Maritime.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Maritime.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Maritime.Appearance.ForeColor = System.Drawing.Color.White
        Me.Maritime.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Maritime.Appearance.Options.UseBackColor = True
        Me.Maritime.Appearance.Options.UseBorderColor = True
        Me.Maritime.Appearance.Options.UseFont = True
        Me.Maritime.Appearance.Options.UseForeColor = True
        Me.Maritime.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.Maritime.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Maritime.AppearanceDisabled.Options.UseBackColor = True
        Me.Maritime.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.Maritime.AppearancePressed.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Maritime.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Maritime.AppearancePressed.Options.UseBackColor = True
        Me.Maritime.AppearancePressed.Options.UseForeColor = True
        Me.Maritime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Maritime.Location = New System.Drawing.Point(142, 22)
        Me.Maritime.MaximumSize = New System.Drawing.Size(133, 44)
        Me.Maritime.MinimumSize = New System.Drawing.Size(133, 44)
        Me.Maritime.Name = "Maritime"
        Me.Maritime.Size = New System.Drawing.Size(133, 44)
        Me.Maritime.StyleController = Me.LayoutControl1
        Me.Maritime.TabIndex = 14
        Me.Maritime.Text = "MARITIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "STATIONS"
        '
        'Uniform
        '
        Me.Uniform.AllowFocus = False
        Me.Uniform.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.Uniform.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.Uniform.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Uniform.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uniform.Appearance.ForeColor = System.Drawing.Color.White
        Me.Uniform.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Uniform.Appearance.Options.UseBackColor = True
        Me.Uniform.Appearance.Options.UseBorderColor = True
        Me.Uniform.Appearance.Options.UseFont = True
        Me.Uniform.Appearance.Options.UseForeColor = True
        Me.Uniform.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.Uniform.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Uniform.AppearanceDisabled.Options.UseBackColor = True
        Me.Uniform.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.Uniform.AppearancePressed.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Uniform.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Uniform.AppearancePressed.Options.UseBackColor = True
        Me.Uniform.AppearancePressed.Options.UseForeColor = True
        Me.Uniform.Checked = True
        Me.Uniform.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Uniform.Location = New System.Drawing.Point(5, 93)
        Me.Uniform.MaximumSize = New System.Drawing.Size(0, 26)
        Me.Uniform.MinimumSize = New System.Drawing.Size(0, 26)
        Me.Uniform.Name = "Uniform"
        Me.Uniform.Size = New System.Drawing.Size(133, 26)
        Me.Uniform.StyleController = Me.LayoutControl1
        Me.Uniform.TabIndex = 14
        Me.Uniform.Text = "UNIFORM"
        '
        'Gaussian
        '
        Me.Gaussian.AllowFocus = False
        Me.Gaussian.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.Gaussian.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.Gaussian.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Gaussian.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gaussian.Appearance.ForeColor = System.Drawing.Color.White
        Me.Gaussian.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Gaussian.Appearance.Options.UseBackColor = True
        Me.Gaussian.Appearance.Options.UseBorderColor = True
        Me.Gaussian.Appearance.Options.UseFont = True
        Me.Gaussian.Appearance.Options.UseForeColor = True
        Me.Gaussian.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.Gaussian.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Gaussian.AppearanceDisabled.Options.UseBackColor = True
        Me.Gaussian.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.Gaussian.AppearancePressed.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Gaussian.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Gaussian.AppearancePressed.Options.UseBackColor = True
        Me.Gaussian.AppearancePressed.Options.UseForeColor = True
        Me.Gaussian.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Gaussian.Location = New System.Drawing.Point(5, 123)
        Me.Gaussian.MaximumSize = New System.Drawing.Size(0, 26)
        Me.Gaussian.MinimumSize = New System.Drawing.Size(0, 26)
        Me.Gaussian.Name = "Gaussian"
        Me.Gaussian.Size = New System.Drawing.Size(133, 26)
        Me.Gaussian.StyleController = Me.LayoutControl1
        Me.Gaussian.TabIndex = 14
        Me.Gaussian.Text = "GAUSSIAN ROLL-OFF"
        '
        'Linear
        '
        Me.Linear.AllowFocus = False
        Me.Linear.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.Linear.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.Linear.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Linear.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linear.Appearance.ForeColor = System.Drawing.Color.White
        Me.Linear.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Linear.Appearance.Options.UseBackColor = True
        Me.Linear.Appearance.Options.UseBorderColor = True
        Me.Linear.Appearance.Options.UseFont = True
        Me.Linear.Appearance.Options.UseForeColor = True
        Me.Linear.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.Linear.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Linear.AppearanceDisabled.Options.UseBackColor = True
        Me.Linear.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.Linear.AppearancePressed.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Linear.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Linear.AppearancePressed.Options.UseBackColor = True
        Me.Linear.AppearancePressed.Options.UseForeColor = True
        Me.Linear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Linear.Location = New System.Drawing.Point(142, 93)
        Me.Linear.MaximumSize = New System.Drawing.Size(0, 26)
        Me.Linear.MinimumSize = New System.Drawing.Size(0, 26)
        Me.Linear.Name = "Linear"
        Me.Linear.Size = New System.Drawing.Size(133, 26)
        Me.Linear.StyleController = Me.LayoutControl1
        Me.Linear.TabIndex = 14
        Me.Linear.Text = "LINEAR ROLL-OFF"
        '
        'Squared
        '
        Me.Squared.AllowFocus = False
        Me.Squared.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.Squared.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.Squared.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Squared.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Squared.Appearance.ForeColor = System.Drawing.Color.White
        Me.Squared.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Squared.Appearance.Options.UseBackColor = True
        Me.Squared.Appearance.Options.UseBorderColor = True
        Me.Squared.Appearance.Options.UseFont = True
        Me.Squared.Appearance.Options.UseForeColor = True
        Me.Squared.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.Squared.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Squared.AppearanceDisabled.Options.UseBackColor = True
        Me.Squared.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.Squared.AppearancePressed.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Squared.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Squared.AppearancePressed.Options.UseBackColor = True
        Me.Squared.AppearancePressed.Options.UseForeColor = True
        Me.Squared.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Squared.Location = New System.Drawing.Point(142, 123)
        Me.Squared.MaximumSize = New System.Drawing.Size(0, 26)
        Me.Squared.MinimumSize = New System.Drawing.Size(0, 26)
        Me.Squared.Name = "Squared"
        Me.Squared.Size = New System.Drawing.Size(133, 26)
        Me.Squared.StyleController = Me.LayoutControl1
        Me.Squared.TabIndex = 14
        Me.Squared.Text = "SQUARED ROLL-OFF"
        '
        'ManualDist
        '
        Me.ManualDist.AllowFocus = False
        Me.ManualDist.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.ManualDist.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.ManualDist.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ManualDist.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualDist.Appearance.ForeColor = System.Drawing.Color.White
        Me.ManualDist.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.ManualDist.Appearance.Options.UseBackColor = True
        Me.ManualDist.Appearance.Options.UseBorderColor = True
        Me.ManualDist.Appearance.Options.UseFont = True
        Me.ManualDist.Appearance.Options.UseForeColor = True
        Me.ManualDist.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.ManualDist.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.ManualDist.AppearanceDisabled.Options.UseBackColor = True
        Me.ManualDist.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.ManualDist.AppearancePressed.BackColor2 = System.Drawing.Color.ForestGreen
        Me.ManualDist.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ManualDist.AppearancePressed.Options.UseBackColor = True
        Me.ManualDist.AppearancePressed.Options.UseForeColor = True
        Me.ManualDist.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ManualDist.Location = New System.Drawing.Point(5, 159)
        Me.ManualDist.MaximumSize = New System.Drawing.Size(0, 26)
        Me.ManualDist.MinimumSize = New System.Drawing.Size(0, 26)
        Me.ManualDist.Name = "ManualDist"
        Me.ManualDist.Size = New System.Drawing.Size(133, 26)
        Me.ManualDist.StyleController = Me.LayoutControl1
        Me.ManualDist.TabIndex = 14
        Me.ManualDist.Text = "Manual k="
        '
        'Kdist
        '
        Me.Kdist.EditValue = ""
        Me.Kdist.Location = New System.Drawing.Point(140, 159)
        Me.Kdist.MaximumSize = New System.Drawing.Size(0, 26)
        Me.Kdist.MinimumSize = New System.Drawing.Size(0, 26)
        Me.Kdist.Name = "Kdist"
        Me.Kdist.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Kdist.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Kdist.Properties.Appearance.Options.UseBackColor = True
        Me.Kdist.Properties.Appearance.Options.UseBorderColor = True
        Me.Kdist.Properties.Appearance.Options.UseTextOptions = True
        Me.Kdist.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Kdist.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Kdist.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Silver
        Me.Kdist.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Kdist.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Kdist.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Kdist.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Kdist.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Kdist.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Kdist.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Kdist.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Kdist.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Kdist.Size = New System.Drawing.Size(135, 26)
        Me.Kdist.StyleController = Me.LayoutControl1
        Me.Kdist.TabIndex = 7
        '
        'LCGMain
        '
        Me.LCGMain.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGMain.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGMain.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LCGMain.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGMain.AppearanceGroup.Options.UseBackColor = True
        Me.LCGMain.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGMain.AppearanceGroup.Options.UseFont = True
        Me.LCGMain.AppearanceGroup.Options.UseForeColor = True
        Me.LCGMain.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGMain.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGMain.GroupBordersVisible = False
        Me.LCGMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGDistribution, Me.LCGSettings, Me.EmptySpaceItem1})
        Me.LCGMain.Name = "Root"
        Me.LCGMain.OptionsItemText.TextToControlDistance = 5
        Me.LCGMain.Size = New System.Drawing.Size(280, 420)
        Me.LCGMain.TextVisible = False
        '
        'LCGDistribution
        '
        Me.LCGDistribution.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIUniform, Me.Manual, Me.LCINadirTiltAngle1, Me.LCIGaussian, Me.LCILinear, Me.LCISquared, Me.EmptySpaceItem2})
        Me.LCGDistribution.Location = New System.Drawing.Point(0, 71)
        Me.LCGDistribution.Name = "LCGDistribution"
        Me.LCGDistribution.OptionsItemText.TextToControlDistance = 5
        Me.LCGDistribution.Size = New System.Drawing.Size(280, 119)
        Me.LCGDistribution.Text = "Elevation Distribution"
        '
        'LCIUniform
        '
        Me.LCIUniform.Control = Me.Uniform
        Me.LCIUniform.CustomizationFormText = "LCIButterworth"
        Me.LCIUniform.Location = New System.Drawing.Point(0, 0)
        Me.LCIUniform.Name = "LCIUniform"
        Me.LCIUniform.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIUniform.Size = New System.Drawing.Size(137, 30)
        Me.LCIUniform.Text = "LCIButterworth"
        Me.LCIUniform.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIUniform.TextVisible = False
        '
        'Manual
        '
        Me.Manual.Control = Me.ManualDist
        Me.Manual.CustomizationFormText = "LCIButterworth"
        Me.Manual.Location = New System.Drawing.Point(0, 66)
        Me.Manual.Name = "Manual"
        Me.Manual.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.Manual.Size = New System.Drawing.Size(137, 30)
        Me.Manual.Text = "LCIButterworth"
        Me.Manual.TextSize = New System.Drawing.Size(0, 0)
        Me.Manual.TextVisible = False
        '
        'LCINadirTiltAngle1
        '
        Me.LCINadirTiltAngle1.Control = Me.Kdist
        Me.LCINadirTiltAngle1.CustomizationFormText = "Nadir Tilt Angle [deg]"
        Me.LCINadirTiltAngle1.Location = New System.Drawing.Point(137, 66)
        Me.LCINadirTiltAngle1.Name = "LCINadirTiltAngle1"
        Me.LCINadirTiltAngle1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        Me.LCINadirTiltAngle1.Size = New System.Drawing.Size(137, 30)
        Me.LCINadirTiltAngle1.Text = "k"
        Me.LCINadirTiltAngle1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCINadirTiltAngle1.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCINadirTiltAngle1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCINadirTiltAngle1.TextToControlDistance = 0
        Me.LCINadirTiltAngle1.TextVisible = False
        '
        'LCIGaussian
        '
        Me.LCIGaussian.Control = Me.Gaussian
        Me.LCIGaussian.CustomizationFormText = "LCIButterworth"
        Me.LCIGaussian.Location = New System.Drawing.Point(0, 30)
        Me.LCIGaussian.Name = "LCIGaussian"
        Me.LCIGaussian.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGaussian.Size = New System.Drawing.Size(137, 30)
        Me.LCIGaussian.Text = "LCIButterworth"
        Me.LCIGaussian.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGaussian.TextVisible = False
        '
        'LCILinear
        '
        Me.LCILinear.Control = Me.Linear
        Me.LCILinear.CustomizationFormText = "LCIButterworth"
        Me.LCILinear.Location = New System.Drawing.Point(137, 0)
        Me.LCILinear.Name = "LCILinear"
        Me.LCILinear.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILinear.Size = New System.Drawing.Size(137, 30)
        Me.LCILinear.Text = "LCIButterworth"
        Me.LCILinear.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILinear.TextVisible = False
        '
        'LCISquared
        '
        Me.LCISquared.Control = Me.Squared
        Me.LCISquared.CustomizationFormText = "LCIButterworth"
        Me.LCISquared.Location = New System.Drawing.Point(137, 30)
        Me.LCISquared.Name = "LCISquared"
        Me.LCISquared.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISquared.Size = New System.Drawing.Size(137, 30)
        Me.LCISquared.Text = "LCIButterworth"
        Me.LCISquared.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISquared.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 60)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(110, 2)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(274, 6)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGSettings
        '
        Me.LCGSettings.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCITerrestrial, Me.LCIButterworth1})
        Me.LCGSettings.Location = New System.Drawing.Point(0, 0)
        Me.LCGSettings.Name = "LCGSettings"
        Me.LCGSettings.OptionsItemText.TextToControlDistance = 5
        Me.LCGSettings.Size = New System.Drawing.Size(280, 71)
        Me.LCGSettings.Text = "Stations Characteristics"
        '
        'LCITerrestrial
        '
        Me.LCITerrestrial.Control = Me.Terrestrial
        Me.LCITerrestrial.CustomizationFormText = "LCIButterworth"
        Me.LCITerrestrial.Location = New System.Drawing.Point(0, 0)
        Me.LCITerrestrial.Name = "LCITerrestrial"
        Me.LCITerrestrial.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITerrestrial.Size = New System.Drawing.Size(137, 48)
        Me.LCITerrestrial.TextSize = New System.Drawing.Size(0, 0)
        Me.LCITerrestrial.TextVisible = False
        '
        'LCIButterworth1
        '
        Me.LCIButterworth1.Control = Me.Maritime
        Me.LCIButterworth1.CustomizationFormText = "LCIButterworth"
        Me.LCIButterworth1.Location = New System.Drawing.Point(137, 0)
        Me.LCIButterworth1.Name = "LCIButterworth1"
        Me.LCIButterworth1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIButterworth1.Size = New System.Drawing.Size(137, 48)
        Me.LCIButterworth1.Text = "LCIMaritime"
        Me.LCIButterworth1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButterworth1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 190)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 230)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 230)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(280, 230)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'IRFSSSubform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 420)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "IRFSSSubform"
        Me.Text = "IRFSSSubform"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Kdist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDistribution, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIUniform, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Manual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINadirTiltAngle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGaussian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILinear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISquared, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITerrestrial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButterworth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCGMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Terrestrial As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCITerrestrial As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Maritime As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCIButterworth1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents Uniform As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Gaussian As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Linear As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Squared As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ManualDist As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCIUniform As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGaussian As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILinear As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISquared As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Manual As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Kdist As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGDistribution As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCINadirTiltAngle1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGSettings As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
