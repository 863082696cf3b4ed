<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EESSParsSubForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice. 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.NadirTiltAngle = New DevExpress.XtraEditors.TextEdit()
        Me.CircularScan = New DevExpress.XtraEditors.CheckButton()
        Me.LinearScan = New DevExpress.XtraEditors.CheckButton()
        Me.FixedAntenna = New DevExpress.XtraEditors.CheckButton()
        Me.ConeAngle = New DevExpress.XtraEditors.TextEdit()
        Me.RotationSpeed = New DevExpress.XtraEditors.TextEdit()
        Me.ScanStart = New DevExpress.XtraEditors.TextEdit()
        Me.ScanEnd = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LCGMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGRadarCharacteristics = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCINadirTiltAngle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIButterworth = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIButterworth1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIButterworth2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIRotationSpeed = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIConeAngle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGScanRange = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILongitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.NumericRangeControlClient1 = New DevExpress.XtraEditors.NumericRangeControlClient()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.NadirTiltAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConeAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RotationSpeed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScanStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScanEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGRadarCharacteristics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINadirTiltAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButterworth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButterworth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButterworth2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRotationSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIConeAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGScanRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.NadirTiltAngle)
        Me.LayoutControl1.Controls.Add(Me.CircularScan)
        Me.LayoutControl1.Controls.Add(Me.LinearScan)
        Me.LayoutControl1.Controls.Add(Me.FixedAntenna)
        Me.LayoutControl1.Controls.Add(Me.ConeAngle)
        Me.LayoutControl1.Controls.Add(Me.RotationSpeed)
        Me.LayoutControl1.Controls.Add(Me.ScanStart)
        Me.LayoutControl1.Controls.Add(Me.ScanEnd)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(532, 141, 450, 400)
        Me.LayoutControl1.Root = Me.LCGMain
        Me.LayoutControl1.Size = New System.Drawing.Size(280, 420)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'NadirTiltAngle
        '
        Me.NadirTiltAngle.EditValue = ""
        Me.NadirTiltAngle.Location = New System.Drawing.Point(8, 164)
        Me.NadirTiltAngle.Name = "NadirTiltAngle"
        Me.NadirTiltAngle.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NadirTiltAngle.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.NadirTiltAngle.Properties.Appearance.Options.UseBackColor = True
        Me.NadirTiltAngle.Properties.Appearance.Options.UseBorderColor = True
        Me.NadirTiltAngle.Properties.Appearance.Options.UseTextOptions = True
        Me.NadirTiltAngle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NadirTiltAngle.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NadirTiltAngle.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.NadirTiltAngle.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NadirTiltAngle.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.NadirTiltAngle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.NadirTiltAngle.Size = New System.Drawing.Size(127, 20)
        Me.NadirTiltAngle.StyleController = Me.LayoutControl1
        Me.NadirTiltAngle.TabIndex = 7
        '
        'CircularScan
        '
        Me.CircularScan.AllowFocus = False
        Me.CircularScan.Appearance.BackColor = System.Drawing.Color.White
        Me.CircularScan.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CircularScan.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CircularScan.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.CircularScan.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.CircularScan.Appearance.Options.UseBackColor = True
        Me.CircularScan.Appearance.Options.UseBorderColor = True
        Me.CircularScan.Appearance.Options.UseFont = True
        Me.CircularScan.Appearance.Options.UseForeColor = True
        Me.CircularScan.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.CircularScan.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.CircularScan.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.CircularScan.AppearancePressed.Options.UseBackColor = True
        Me.CircularScan.AppearancePressed.Options.UseBorderColor = True
        Me.CircularScan.AppearancePressed.Options.UseForeColor = True
        Me.CircularScan.Checked = True
        Me.CircularScan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CircularScan.Location = New System.Drawing.Point(5, 32)
        Me.CircularScan.MaximumSize = New System.Drawing.Size(0, 20)
        Me.CircularScan.MinimumSize = New System.Drawing.Size(0, 30)
        Me.CircularScan.Name = "CircularScan"
        Me.CircularScan.Size = New System.Drawing.Size(270, 30)
        Me.CircularScan.StyleController = Me.LayoutControl1
        Me.CircularScan.TabIndex = 14
        Me.CircularScan.Text = "CIRCULAR SCAN MODE | CONICAL"
        '
        'LinearScan
        '
        Me.LinearScan.AllowFocus = False
        Me.LinearScan.Appearance.BackColor = System.Drawing.Color.White
        Me.LinearScan.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LinearScan.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinearScan.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.LinearScan.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.LinearScan.Appearance.Options.UseBackColor = True
        Me.LinearScan.Appearance.Options.UseBorderColor = True
        Me.LinearScan.Appearance.Options.UseFont = True
        Me.LinearScan.Appearance.Options.UseForeColor = True
        Me.LinearScan.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.LinearScan.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.LinearScan.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.LinearScan.AppearancePressed.Options.UseBackColor = True
        Me.LinearScan.AppearancePressed.Options.UseBorderColor = True
        Me.LinearScan.AppearancePressed.Options.UseForeColor = True
        Me.LinearScan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinearScan.Location = New System.Drawing.Point(5, 66)
        Me.LinearScan.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LinearScan.MinimumSize = New System.Drawing.Size(0, 30)
        Me.LinearScan.Name = "LinearScan"
        Me.LinearScan.Size = New System.Drawing.Size(270, 30)
        Me.LinearScan.StyleController = Me.LayoutControl1
        Me.LinearScan.TabIndex = 14
        Me.LinearScan.Text = "LINEAR SCAN MODE | LINE SCANNER"
        '
        'FixedAntenna
        '
        Me.FixedAntenna.AllowFocus = False
        Me.FixedAntenna.Appearance.BackColor = System.Drawing.Color.White
        Me.FixedAntenna.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.FixedAntenna.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixedAntenna.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.FixedAntenna.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.FixedAntenna.Appearance.Options.UseBackColor = True
        Me.FixedAntenna.Appearance.Options.UseBorderColor = True
        Me.FixedAntenna.Appearance.Options.UseFont = True
        Me.FixedAntenna.Appearance.Options.UseForeColor = True
        Me.FixedAntenna.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.FixedAntenna.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.FixedAntenna.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.FixedAntenna.AppearancePressed.Options.UseBackColor = True
        Me.FixedAntenna.AppearancePressed.Options.UseBorderColor = True
        Me.FixedAntenna.AppearancePressed.Options.UseForeColor = True
        Me.FixedAntenna.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FixedAntenna.Location = New System.Drawing.Point(5, 100)
        Me.FixedAntenna.MaximumSize = New System.Drawing.Size(0, 20)
        Me.FixedAntenna.MinimumSize = New System.Drawing.Size(0, 30)
        Me.FixedAntenna.Name = "FixedAntenna"
        Me.FixedAntenna.Size = New System.Drawing.Size(270, 30)
        Me.FixedAntenna.StyleController = Me.LayoutControl1
        Me.FixedAntenna.TabIndex = 14
        Me.FixedAntenna.Text = "FIXED ANTENNA | ONE BEAM"
        '
        'ConeAngle
        '
        Me.ConeAngle.EditValue = ""
        Me.ConeAngle.Location = New System.Drawing.Point(145, 164)
        Me.ConeAngle.Name = "ConeAngle"
        Me.ConeAngle.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ConeAngle.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ConeAngle.Properties.Appearance.Options.UseBackColor = True
        Me.ConeAngle.Properties.Appearance.Options.UseBorderColor = True
        Me.ConeAngle.Properties.Appearance.Options.UseTextOptions = True
        Me.ConeAngle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ConeAngle.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ConeAngle.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ConeAngle.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ConeAngle.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ConeAngle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ConeAngle.Size = New System.Drawing.Size(127, 20)
        Me.ConeAngle.StyleController = Me.LayoutControl1
        Me.ConeAngle.TabIndex = 7
        '
        'RotationSpeed
        '
        Me.RotationSpeed.EditValue = ""
        Me.RotationSpeed.Location = New System.Drawing.Point(8, 255)
        Me.RotationSpeed.Name = "RotationSpeed"
        Me.RotationSpeed.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RotationSpeed.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RotationSpeed.Properties.Appearance.Options.UseBackColor = True
        Me.RotationSpeed.Properties.Appearance.Options.UseBorderColor = True
        Me.RotationSpeed.Properties.Appearance.Options.UseTextOptions = True
        Me.RotationSpeed.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RotationSpeed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotationSpeed.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.RotationSpeed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.RotationSpeed.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.RotationSpeed.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RotationSpeed.Size = New System.Drawing.Size(264, 20)
        Me.RotationSpeed.StyleController = Me.LayoutControl1
        Me.RotationSpeed.TabIndex = 7
        '
        'ScanStart
        '
        Me.ScanStart.Location = New System.Drawing.Point(8, 210)
        Me.ScanStart.Name = "ScanStart"
        Me.ScanStart.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ScanStart.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.ScanStart.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ScanStart.Properties.Appearance.Options.UseBackColor = True
        Me.ScanStart.Properties.Appearance.Options.UseBorderColor = True
        Me.ScanStart.Properties.Appearance.Options.UseTextOptions = True
        Me.ScanStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ScanStart.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ScanStart.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ScanStart.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ScanStart.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ScanStart.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ScanStart.Size = New System.Drawing.Size(122, 20)
        Me.ScanStart.StyleController = Me.LayoutControl1
        Me.ScanStart.TabIndex = 16
        '
        'ScanEnd
        '
        Me.ScanEnd.Location = New System.Drawing.Point(140, 210)
        Me.ScanEnd.MaximumSize = New System.Drawing.Size(132, 0)
        Me.ScanEnd.MinimumSize = New System.Drawing.Size(132, 0)
        Me.ScanEnd.Name = "ScanEnd"
        Me.ScanEnd.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ScanEnd.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.ScanEnd.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ScanEnd.Properties.Appearance.Options.UseBackColor = True
        Me.ScanEnd.Properties.Appearance.Options.UseBorderColor = True
        Me.ScanEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.ScanEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ScanEnd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ScanEnd.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ScanEnd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ScanEnd.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ScanEnd.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ScanEnd.Size = New System.Drawing.Size(132, 20)
        Me.ScanEnd.StyleController = Me.LayoutControl1
        Me.ScanEnd.TabIndex = 16
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(8, 194)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(262, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(262, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 19
        Me.LabelControl1.Text = "Sensor Scan Range [deg]"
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
        Me.LCGMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem5, Me.LCGRadarCharacteristics})
        Me.LCGMain.Name = "Root"
        Me.LCGMain.OptionsItemText.TextToControlDistance = 2
        Me.LCGMain.Size = New System.Drawing.Size(280, 420)
        Me.LCGMain.TextVisible = False
        '
        'LCGRadarCharacteristics
        '
        Me.LCGRadarCharacteristics.CustomizationFormText = "Carrier Recovery Loop"
        Me.LCGRadarCharacteristics.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCINadirTiltAngle, Me.LCIButterworth, Me.EmptySpaceItem1, Me.LCIButterworth1, Me.LCIButterworth2, Me.EmptySpaceItem2, Me.LCIRotationSpeed, Me.LCIConeAngle, Me.LCGScanRange, Me.EmptySpaceItem3, Me.EmptySpaceItem4})
        Me.LCGRadarCharacteristics.Location = New System.Drawing.Point(0, 0)
        Me.LCGRadarCharacteristics.Name = "LCGRadarCharacteristics"
        Me.LCGRadarCharacteristics.OptionsItemText.TextToControlDistance = 5
        Me.LCGRadarCharacteristics.OptionsTableLayoutItem.RowIndex = 1
        Me.LCGRadarCharacteristics.Size = New System.Drawing.Size(280, 293)
        Me.LCGRadarCharacteristics.Text = "Radar Characteristics"
        '
        'LCINadirTiltAngle
        '
        Me.LCINadirTiltAngle.Control = Me.NadirTiltAngle
        Me.LCINadirTiltAngle.CustomizationFormText = "Nadir Tilt Angle [deg]"
        Me.LCINadirTiltAngle.Location = New System.Drawing.Point(0, 124)
        Me.LCINadirTiltAngle.Name = "LCINadirTiltAngle"
        Me.LCINadirTiltAngle.Size = New System.Drawing.Size(137, 45)
        Me.LCINadirTiltAngle.Text = "Tilt Angle [deg]"
        Me.LCINadirTiltAngle.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCINadirTiltAngle.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCINadirTiltAngle.TextSize = New System.Drawing.Size(73, 13)
        Me.LCINadirTiltAngle.TextToControlDistance = 2
        '
        'LCIButterworth
        '
        Me.LCIButterworth.Control = Me.CircularScan
        Me.LCIButterworth.CustomizationFormText = "LCIButterworth"
        Me.LCIButterworth.Location = New System.Drawing.Point(0, 10)
        Me.LCIButterworth.Name = "LCIButterworth"
        Me.LCIButterworth.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIButterworth.Size = New System.Drawing.Size(274, 34)
        Me.LCIButterworth.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButterworth.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 122)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 2)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 2)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(274, 2)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIButterworth1
        '
        Me.LCIButterworth1.Control = Me.LinearScan
        Me.LCIButterworth1.CustomizationFormText = "LCIButterworth"
        Me.LCIButterworth1.Location = New System.Drawing.Point(0, 44)
        Me.LCIButterworth1.Name = "LCIButterworth1"
        Me.LCIButterworth1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIButterworth1.Size = New System.Drawing.Size(274, 34)
        Me.LCIButterworth1.Text = "LCIButterworth"
        Me.LCIButterworth1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButterworth1.TextVisible = False
        '
        'LCIButterworth2
        '
        Me.LCIButterworth2.Control = Me.FixedAntenna
        Me.LCIButterworth2.CustomizationFormText = "LCIButterworth"
        Me.LCIButterworth2.Location = New System.Drawing.Point(0, 78)
        Me.LCIButterworth2.Name = "LCIButterworth2"
        Me.LCIButterworth2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIButterworth2.Size = New System.Drawing.Size(274, 34)
        Me.LCIButterworth2.Text = "LCIButterworth"
        Me.LCIButterworth2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButterworth2.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 112)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(0, 10)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(10, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(274, 10)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIRotationSpeed
        '
        Me.LCIRotationSpeed.Control = Me.RotationSpeed
        Me.LCIRotationSpeed.CustomizationFormText = "Naidr Tilt Angle [deg]"
        Me.LCIRotationSpeed.Location = New System.Drawing.Point(0, 215)
        Me.LCIRotationSpeed.Name = "LCIRotationSpeed"
        Me.LCIRotationSpeed.Size = New System.Drawing.Size(274, 45)
        Me.LCIRotationSpeed.Text = "Rotation Speed [deg/s]"
        Me.LCIRotationSpeed.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIRotationSpeed.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRotationSpeed.TextSize = New System.Drawing.Size(112, 13)
        Me.LCIRotationSpeed.TextToControlDistance = 2
        '
        'LCIConeAngle
        '
        Me.LCIConeAngle.Control = Me.ConeAngle
        Me.LCIConeAngle.CustomizationFormText = "Cone Angle [deg]"
        Me.LCIConeAngle.Location = New System.Drawing.Point(137, 124)
        Me.LCIConeAngle.Name = "LCIConeAngle"
        Me.LCIConeAngle.Size = New System.Drawing.Size(137, 45)
        Me.LCIConeAngle.Text = "Cone Angle [deg]"
        Me.LCIConeAngle.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIConeAngle.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIConeAngle.TextSize = New System.Drawing.Size(84, 13)
        Me.LCIConeAngle.TextToControlDistance = 2
        '
        'LCGScanRange
        '
        Me.LCGScanRange.CustomizationFormText = "LCGScanRange"
        Me.LCGScanRange.GroupBordersVisible = False
        Me.LCGScanRange.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILongitudeStart, Me.LCILongitudeEnd, Me.LayoutControlItem1})
        Me.LCGScanRange.Location = New System.Drawing.Point(0, 169)
        Me.LCGScanRange.Name = "LCGScanRange"
        Me.LCGScanRange.OptionsItemText.TextToControlDistance = 5
        Me.LCGScanRange.Size = New System.Drawing.Size(274, 46)
        '
        'LCILongitudeStart
        '
        Me.LCILongitudeStart.Control = Me.ScanStart
        Me.LCILongitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCILongitudeStart.Location = New System.Drawing.Point(0, 21)
        Me.LCILongitudeStart.Name = "LCILongitudeStart"
        Me.LCILongitudeStart.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCILongitudeStart.Size = New System.Drawing.Size(132, 25)
        Me.LCILongitudeStart.Text = "Start"
        Me.LCILongitudeStart.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILongitudeStart.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILongitudeStart.TextVisible = False
        '
        'LCILongitudeEnd
        '
        Me.LCILongitudeEnd.Control = Me.ScanEnd
        Me.LCILongitudeEnd.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitudeEnd.ImageOptions.ImageToTextDistance = 2
        Me.LCILongitudeEnd.Location = New System.Drawing.Point(132, 21)
        Me.LCILongitudeEnd.Name = "LCILongitudeEnd"
        Me.LCILongitudeEnd.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCILongitudeEnd.Size = New System.Drawing.Size(142, 25)
        Me.LCILongitudeEnd.Text = "End"
        Me.LCILongitudeEnd.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILongitudeEnd.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILongitudeEnd.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 3)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(274, 21)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(274, 10)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(274, 10)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(274, 10)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 293)
        Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(280, 127)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(280, 127)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(280, 127)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'NumericRangeControlClient1
        '
        Me.NumericRangeControlClient1.FlagFormatString = "{0}°"
        Me.NumericRangeControlClient1.LabelFormatString = "{0}°"
        Me.NumericRangeControlClient1.Maximum = 180
        Me.NumericRangeControlClient1.Minimum = -180
        Me.NumericRangeControlClient1.RangeControl = Nothing
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 260)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(274, 10)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EESSParsSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 420)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "EESSParsSubForm"
        Me.Text = "EESSParsSubForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.NadirTiltAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConeAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RotationSpeed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScanStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScanEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGRadarCharacteristics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINadirTiltAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButterworth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButterworth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButterworth2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRotationSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIConeAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGScanRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCGMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents NadirTiltAngle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CircularScan As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LinearScan As DevExpress.XtraEditors.CheckButton
    Friend WithEvents FixedAntenna As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ConeAngle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RotationSpeed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NumericRangeControlClient1 As DevExpress.XtraEditors.NumericRangeControlClient
    Friend WithEvents LCGRadarCharacteristics As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCINadirTiltAngle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIButterworth As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIButterworth1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIButterworth2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIRotationSpeed As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIConeAngle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ScanStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ScanEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGScanRange As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCILongitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
End Class
