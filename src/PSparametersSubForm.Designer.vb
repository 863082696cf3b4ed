<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSparametersSubForm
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
        Me.NadirTiltAngle = New DevExpress.XtraEditors.TextEdit()
        Me.CircularPS = New DevExpress.XtraEditors.CheckButton()
        Me.LinearPS = New DevExpress.XtraEditors.CheckButton()
        Me.PushBroomPS = New DevExpress.XtraEditors.CheckButton()
        Me.ConeAngle = New DevExpress.XtraEditors.TextEdit()
        Me.RotationSpeed = New DevExpress.XtraEditors.TextEdit()
        Me.ScanStart = New DevExpress.XtraEditors.TextEdit()
        Me.ScanEnd = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LCGMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGCarrierRecoveryLoop = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCINadirTiltAngle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIButterworth = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIButterworth1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIButterworth2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIConeAngle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRotationSpeed = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGScanRange = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCILongitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.NumericRangeControlClient1 = New DevExpress.XtraEditors.NumericRangeControlClient()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.NadirTiltAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConeAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RotationSpeed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScanStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScanEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGCarrierRecoveryLoop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINadirTiltAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButterworth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButterworth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButterworth2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIConeAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRotationSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGScanRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.NadirTiltAngle)
        Me.LayoutControl1.Controls.Add(Me.CircularPS)
        Me.LayoutControl1.Controls.Add(Me.LinearPS)
        Me.LayoutControl1.Controls.Add(Me.PushBroomPS)
        Me.LayoutControl1.Controls.Add(Me.ConeAngle)
        Me.LayoutControl1.Controls.Add(Me.RotationSpeed)
        Me.LayoutControl1.Controls.Add(Me.ScanStart)
        Me.LayoutControl1.Controls.Add(Me.ScanEnd)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LCGMain
        Me.LayoutControl1.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'NadirTiltAngle
        '
        Me.NadirTiltAngle.EditValue = ""
        Me.NadirTiltAngle.Location = New System.Drawing.Point(5, 59)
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
        Me.NadirTiltAngle.Size = New System.Drawing.Size(157, 20)
        Me.NadirTiltAngle.StyleController = Me.LayoutControl1
        Me.NadirTiltAngle.TabIndex = 7
        '
        'CircularPS
        '
        Me.CircularPS.AllowFocus = False
        Me.CircularPS.Appearance.BackColor = System.Drawing.Color.White
        Me.CircularPS.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CircularPS.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CircularPS.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CircularPS.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.CircularPS.Appearance.Options.UseBackColor = True
        Me.CircularPS.Appearance.Options.UseBorderColor = True
        Me.CircularPS.Appearance.Options.UseFont = True
        Me.CircularPS.Appearance.Options.UseForeColor = True
        Me.CircularPS.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.CircularPS.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.CircularPS.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.CircularPS.AppearancePressed.Options.UseBackColor = True
        Me.CircularPS.AppearancePressed.Options.UseBorderColor = True
        Me.CircularPS.AppearancePressed.Options.UseForeColor = True
        Me.CircularPS.Checked = True
        Me.CircularPS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CircularPS.Location = New System.Drawing.Point(4, 21)
        Me.CircularPS.MaximumSize = New System.Drawing.Size(0, 17)
        Me.CircularPS.MinimumSize = New System.Drawing.Size(0, 17)
        Me.CircularPS.Name = "CircularPS"
        Me.CircularPS.Size = New System.Drawing.Size(159, 17)
        Me.CircularPS.StyleController = Me.LayoutControl1
        Me.CircularPS.TabIndex = 14
        Me.CircularPS.Text = "Circular Scan Mode"
        '
        'LinearPS
        '
        Me.LinearPS.AllowFocus = False
        Me.LinearPS.Appearance.BackColor = System.Drawing.Color.White
        Me.LinearPS.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LinearPS.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinearPS.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LinearPS.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.LinearPS.Appearance.Options.UseBackColor = True
        Me.LinearPS.Appearance.Options.UseBorderColor = True
        Me.LinearPS.Appearance.Options.UseFont = True
        Me.LinearPS.Appearance.Options.UseForeColor = True
        Me.LinearPS.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.LinearPS.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.LinearPS.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.LinearPS.AppearancePressed.Options.UseBackColor = True
        Me.LinearPS.AppearancePressed.Options.UseBorderColor = True
        Me.LinearPS.AppearancePressed.Options.UseForeColor = True
        Me.LinearPS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinearPS.Location = New System.Drawing.Point(165, 21)
        Me.LinearPS.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LinearPS.MinimumSize = New System.Drawing.Size(0, 17)
        Me.LinearPS.Name = "LinearPS"
        Me.LinearPS.Size = New System.Drawing.Size(159, 17)
        Me.LinearPS.StyleController = Me.LayoutControl1
        Me.LinearPS.TabIndex = 14
        Me.LinearPS.Text = "Linear Scan Mode"
        '
        'PushBroomPS
        '
        Me.PushBroomPS.AllowFocus = False
        Me.PushBroomPS.Appearance.BackColor = System.Drawing.Color.White
        Me.PushBroomPS.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.PushBroomPS.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PushBroomPS.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.PushBroomPS.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PushBroomPS.Appearance.Options.UseBackColor = True
        Me.PushBroomPS.Appearance.Options.UseBorderColor = True
        Me.PushBroomPS.Appearance.Options.UseFont = True
        Me.PushBroomPS.Appearance.Options.UseForeColor = True
        Me.PushBroomPS.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.PushBroomPS.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.PushBroomPS.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.PushBroomPS.AppearancePressed.Options.UseBackColor = True
        Me.PushBroomPS.AppearancePressed.Options.UseBorderColor = True
        Me.PushBroomPS.AppearancePressed.Options.UseForeColor = True
        Me.PushBroomPS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PushBroomPS.Location = New System.Drawing.Point(326, 21)
        Me.PushBroomPS.MaximumSize = New System.Drawing.Size(0, 17)
        Me.PushBroomPS.MinimumSize = New System.Drawing.Size(0, 17)
        Me.PushBroomPS.Name = "PushBroomPS"
        Me.PushBroomPS.Size = New System.Drawing.Size(160, 17)
        Me.PushBroomPS.StyleController = Me.LayoutControl1
        Me.PushBroomPS.TabIndex = 14
        Me.PushBroomPS.Text = "Push Broom Single Pixel Mode"
        '
        'ConeAngle
        '
        Me.ConeAngle.EditValue = ""
        Me.ConeAngle.Location = New System.Drawing.Point(166, 59)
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
        Me.ConeAngle.Size = New System.Drawing.Size(158, 20)
        Me.ConeAngle.StyleController = Me.LayoutControl1
        Me.ConeAngle.TabIndex = 7
        '
        'RotationSpeed
        '
        Me.RotationSpeed.EditValue = ""
        Me.RotationSpeed.Location = New System.Drawing.Point(328, 59)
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
        Me.RotationSpeed.Size = New System.Drawing.Size(157, 20)
        Me.RotationSpeed.StyleController = Me.LayoutControl1
        Me.RotationSpeed.TabIndex = 7
        '
        'ScanStart
        '
        Me.ScanStart.Location = New System.Drawing.Point(161, 100)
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
        Me.ScanStart.Size = New System.Drawing.Size(81, 20)
        Me.ScanStart.StyleController = Me.LayoutControl1
        Me.ScanStart.TabIndex = 16
        '
        'ScanEnd
        '
        Me.ScanEnd.Location = New System.Drawing.Point(246, 100)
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
        Me.ScanEnd.Size = New System.Drawing.Size(81, 20)
        Me.ScanEnd.StyleController = Me.LayoutControl1
        Me.ScanEnd.TabIndex = 16
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(164, 83)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(160, 13)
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
        Me.LCGMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGCarrierRecoveryLoop})
        Me.LCGMain.Name = "Root"
        Me.LCGMain.OptionsItemText.TextToControlDistance = 2
        Me.LCGMain.Size = New System.Drawing.Size(490, 127)
        Me.LCGMain.TextVisible = False
        '
        'LCGCarrierRecoveryLoop
        '
        Me.LCGCarrierRecoveryLoop.CustomizationFormText = "Carrier Recovery Loop"
        Me.LCGCarrierRecoveryLoop.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCINadirTiltAngle, Me.LCIButterworth, Me.LCIButterworth1, Me.LCIButterworth2, Me.LCIConeAngle, Me.LCIRotationSpeed, Me.EmptySpaceItem1, Me.LCGScanRange})
        Me.LCGCarrierRecoveryLoop.Location = New System.Drawing.Point(0, 0)
        Me.LCGCarrierRecoveryLoop.Name = "LCGCarrierRecoveryLoop"
        Me.LCGCarrierRecoveryLoop.OptionsItemText.TextToControlDistance = 5
        Me.LCGCarrierRecoveryLoop.OptionsTableLayoutItem.RowIndex = 1
        Me.LCGCarrierRecoveryLoop.Size = New System.Drawing.Size(490, 127)
        Me.LCGCarrierRecoveryLoop.Text = "Sensor Settings"
        '
        'LCINadirTiltAngle
        '
        Me.LCINadirTiltAngle.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCINadirTiltAngle.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCINadirTiltAngle.Control = Me.NadirTiltAngle
        Me.LCINadirTiltAngle.Location = New System.Drawing.Point(0, 22)
        Me.LCINadirTiltAngle.Name = "LCINadirTiltAngle"
        Me.LCINadirTiltAngle.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCINadirTiltAngle.Size = New System.Drawing.Size(161, 39)
        Me.LCINadirTiltAngle.Text = "Nadir Tilt Angle [deg]"
        Me.LCINadirTiltAngle.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCINadirTiltAngle.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCINadirTiltAngle.TextSize = New System.Drawing.Size(101, 13)
        Me.LCINadirTiltAngle.TextToControlDistance = 2
        '
        'LCIButterworth
        '
        Me.LCIButterworth.Control = Me.CircularPS
        Me.LCIButterworth.CustomizationFormText = "LCIButterworth"
        Me.LCIButterworth.Location = New System.Drawing.Point(0, 0)
        Me.LCIButterworth.Name = "LCIButterworth"
        Me.LCIButterworth.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LCIButterworth.Size = New System.Drawing.Size(161, 20)
        Me.LCIButterworth.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButterworth.TextVisible = False
        '
        'LCIButterworth1
        '
        Me.LCIButterworth1.Control = Me.LinearPS
        Me.LCIButterworth1.CustomizationFormText = "LCIButterworth"
        Me.LCIButterworth1.Location = New System.Drawing.Point(161, 0)
        Me.LCIButterworth1.Name = "LCIButterworth1"
        Me.LCIButterworth1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LCIButterworth1.Size = New System.Drawing.Size(161, 20)
        Me.LCIButterworth1.Text = "LCIButterworth"
        Me.LCIButterworth1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButterworth1.TextVisible = False
        '
        'LCIButterworth2
        '
        Me.LCIButterworth2.Control = Me.PushBroomPS
        Me.LCIButterworth2.CustomizationFormText = "LCIButterworth"
        Me.LCIButterworth2.Location = New System.Drawing.Point(322, 0)
        Me.LCIButterworth2.Name = "LCIButterworth2"
        Me.LCIButterworth2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LCIButterworth2.Size = New System.Drawing.Size(162, 20)
        Me.LCIButterworth2.Text = "LCIButterworth"
        Me.LCIButterworth2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButterworth2.TextVisible = False
        '
        'LCIConeAngle
        '
        Me.LCIConeAngle.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIConeAngle.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIConeAngle.Control = Me.ConeAngle
        Me.LCIConeAngle.Location = New System.Drawing.Point(161, 22)
        Me.LCIConeAngle.Name = "LCIConeAngle"
        Me.LCIConeAngle.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIConeAngle.Size = New System.Drawing.Size(162, 39)
        Me.LCIConeAngle.Text = "Cone Angle [deg]"
        Me.LCIConeAngle.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIConeAngle.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIConeAngle.TextSize = New System.Drawing.Size(84, 13)
        Me.LCIConeAngle.TextToControlDistance = 2
        '
        'LCIRotationSpeed
        '
        Me.LCIRotationSpeed.Control = Me.RotationSpeed
        Me.LCIRotationSpeed.CustomizationFormText = "Naidr Tilt Angle [deg]"
        Me.LCIRotationSpeed.Location = New System.Drawing.Point(323, 22)
        Me.LCIRotationSpeed.Name = "LCIRotationSpeed"
        Me.LCIRotationSpeed.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRotationSpeed.Size = New System.Drawing.Size(161, 39)
        Me.LCIRotationSpeed.Text = "Rotation Speed [deg/s]"
        Me.LCIRotationSpeed.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIRotationSpeed.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRotationSpeed.TextSize = New System.Drawing.Size(112, 13)
        Me.LCIRotationSpeed.TextToControlDistance = 2
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 20)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 2)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 2)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(484, 2)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGScanRange
        '
        Me.LCGScanRange.GroupBordersVisible = False
        Me.LCGScanRange.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.LCILongitudeStart, Me.LCILongitudeEnd, Me.LayoutControlItem1})
        Me.LCGScanRange.Location = New System.Drawing.Point(0, 61)
        Me.LCGScanRange.Name = "LCGScanRange"
        Me.LCGScanRange.OptionsItemText.TextToControlDistance = 5
        Me.LCGScanRange.Size = New System.Drawing.Size(484, 43)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(156, 41)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(156, 41)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(156, 43)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(326, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(158, 43)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCILongitudeStart
        '
        Me.LCILongitudeStart.Control = Me.ScanStart
        Me.LCILongitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCILongitudeStart.Location = New System.Drawing.Point(156, 19)
        Me.LCILongitudeStart.Name = "LCILongitudeStart"
        Me.LCILongitudeStart.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCILongitudeStart.Size = New System.Drawing.Size(85, 24)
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
        Me.LCILongitudeEnd.Location = New System.Drawing.Point(241, 19)
        Me.LCILongitudeEnd.Name = "LCILongitudeEnd"
        Me.LCILongitudeEnd.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCILongitudeEnd.Size = New System.Drawing.Size(85, 24)
        Me.LCILongitudeEnd.Text = "End"
        Me.LCILongitudeEnd.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILongitudeEnd.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILongitudeEnd.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(156, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 2, 4)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(170, 19)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'NumericRangeControlClient1
        '
        Me.NumericRangeControlClient1.FlagFormatString = "{0}°"
        Me.NumericRangeControlClient1.LabelFormatString = "{0}°"
        Me.NumericRangeControlClient1.Maximum = 180
        Me.NumericRangeControlClient1.Minimum = -180
        Me.NumericRangeControlClient1.RangeControl = Nothing
        '
        'PSparametersSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 127)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "PSparametersSubForm"
        Me.Text = "PSparametersSubForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.NadirTiltAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConeAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RotationSpeed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScanStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScanEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGCarrierRecoveryLoop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINadirTiltAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButterworth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButterworth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButterworth2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIConeAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRotationSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGScanRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCGMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents NadirTiltAngle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGCarrierRecoveryLoop As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCINadirTiltAngle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CircularPS As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LinearPS As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PushBroomPS As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCIButterworth As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIButterworth1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIButterworth2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ConeAngle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIConeAngle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RotationSpeed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIRotationSpeed As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NumericRangeControlClient1 As DevExpress.XtraEditors.NumericRangeControlClient
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ScanStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ScanEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGScanRange As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCILongitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
