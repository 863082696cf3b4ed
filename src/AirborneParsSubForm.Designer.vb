<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AirborneParsSubForm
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
        Me.TiltAngle = New DevExpress.XtraEditors.TextEdit()
        Me.RotationSpeed = New DevExpress.XtraEditors.TextEdit()
        Me.Frequency = New DevExpress.XtraEditors.TextEdit()
        Me.DataLoopBW = New DevExpress.XtraEditors.TextEdit()
        Me.DataLoopDeg = New DevExpress.XtraEditors.TextEdit()
        Me.LCGMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGSettings = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCITiltAngle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRotationSpeed = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFrequency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDataBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITechLoss = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.TiltAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RotationSpeed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataLoopBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataLoopDeg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITiltAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRotationSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDataBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITechLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.TiltAngle)
        Me.LayoutControl1.Controls.Add(Me.RotationSpeed)
        Me.LayoutControl1.Controls.Add(Me.Frequency)
        Me.LayoutControl1.Controls.Add(Me.DataLoopBW)
        Me.LayoutControl1.Controls.Add(Me.DataLoopDeg)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LCGMain
        Me.LayoutControl1.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'TiltAngle
        '
        Me.TiltAngle.Location = New System.Drawing.Point(8, 40)
        Me.TiltAngle.Name = "TiltAngle"
        Me.TiltAngle.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TiltAngle.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.TiltAngle.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TiltAngle.Properties.Appearance.Options.UseBackColor = True
        Me.TiltAngle.Properties.Appearance.Options.UseBorderColor = True
        Me.TiltAngle.Properties.Appearance.Options.UseTextOptions = True
        Me.TiltAngle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TiltAngle.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TiltAngle.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.TiltAngle.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TiltAngle.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.TiltAngle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TiltAngle.Size = New System.Drawing.Size(152, 20)
        Me.TiltAngle.StyleController = Me.LayoutControl1
        Me.TiltAngle.TabIndex = 19
        '
        'RotationSpeed
        '
        Me.RotationSpeed.Location = New System.Drawing.Point(170, 40)
        Me.RotationSpeed.Name = "RotationSpeed"
        Me.RotationSpeed.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RotationSpeed.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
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
        Me.RotationSpeed.Size = New System.Drawing.Size(150, 20)
        Me.RotationSpeed.StyleController = Me.LayoutControl1
        Me.RotationSpeed.TabIndex = 17
        '
        'Frequency
        '
        Me.Frequency.Location = New System.Drawing.Point(330, 40)
        Me.Frequency.Name = "Frequency"
        Me.Frequency.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Frequency.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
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
        Me.Frequency.Size = New System.Drawing.Size(152, 20)
        Me.Frequency.StyleController = Me.LayoutControl1
        Me.Frequency.TabIndex = 19
        '
        'DataLoopBW
        '
        Me.DataLoopBW.Location = New System.Drawing.Point(8, 99)
        Me.DataLoopBW.Name = "DataLoopBW"
        Me.DataLoopBW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.DataLoopBW.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DataLoopBW.Properties.Appearance.Options.UseBackColor = True
        Me.DataLoopBW.Properties.Appearance.Options.UseBorderColor = True
        Me.DataLoopBW.Properties.Appearance.Options.UseTextOptions = True
        Me.DataLoopBW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DataLoopBW.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataLoopBW.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.DataLoopBW.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DataLoopBW.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.DataLoopBW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DataLoopBW.Size = New System.Drawing.Size(232, 20)
        Me.DataLoopBW.StyleController = Me.LayoutControl1
        Me.DataLoopBW.TabIndex = 10
        '
        'DataLoopDeg
        '
        Me.DataLoopDeg.Location = New System.Drawing.Point(250, 99)
        Me.DataLoopDeg.Name = "DataLoopDeg"
        Me.DataLoopDeg.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.DataLoopDeg.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DataLoopDeg.Properties.Appearance.Options.UseBackColor = True
        Me.DataLoopDeg.Properties.Appearance.Options.UseBorderColor = True
        Me.DataLoopDeg.Properties.Appearance.Options.UseTextOptions = True
        Me.DataLoopDeg.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DataLoopDeg.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataLoopDeg.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.DataLoopDeg.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DataLoopDeg.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.DataLoopDeg.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DataLoopDeg.Size = New System.Drawing.Size(232, 20)
        Me.DataLoopDeg.StyleController = Me.LayoutControl1
        Me.DataLoopDeg.TabIndex = 10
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
        Me.LCGMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGSettings})
        Me.LCGMain.Name = "Root"
        Me.LCGMain.OptionsItemText.TextToControlDistance = 2
        Me.LCGMain.Size = New System.Drawing.Size(490, 127)
        Me.LCGMain.TextVisible = False
        '
        'LCGSettings
        '
        Me.LCGSettings.CustomizationFormText = "FSS Settings"
        Me.LCGSettings.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCITiltAngle, Me.LCIRotationSpeed, Me.LCIFrequency, Me.LCIDataBW, Me.LCITechLoss, Me.EmptySpaceItem2})
        Me.LCGSettings.Location = New System.Drawing.Point(0, 0)
        Me.LCGSettings.Name = "LCGSettings"
        Me.LCGSettings.OptionsItemText.TextToControlDistance = 2
        Me.LCGSettings.Size = New System.Drawing.Size(490, 127)
        Me.LCGSettings.Text = "Airborne Radar Settings"
        '
        'LCITiltAngle
        '
        Me.LCITiltAngle.Control = Me.TiltAngle
        Me.LCITiltAngle.CustomizationFormText = "Minimum Elevation [deg]"
        Me.LCITiltAngle.Location = New System.Drawing.Point(0, 0)
        Me.LCITiltAngle.MinSize = New System.Drawing.Size(97, 45)
        Me.LCITiltAngle.Name = "LCITiltAngle"
        Me.LCITiltAngle.Size = New System.Drawing.Size(162, 46)
        Me.LCITiltAngle.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCITiltAngle.Text = "Tilt Angle [deg]"
        Me.LCITiltAngle.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITiltAngle.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCIRotationSpeed
        '
        Me.LCIRotationSpeed.Control = Me.RotationSpeed
        Me.LCIRotationSpeed.CustomizationFormText = "Latitude [deg]"
        Me.LCIRotationSpeed.Location = New System.Drawing.Point(162, 0)
        Me.LCIRotationSpeed.MinSize = New System.Drawing.Size(97, 45)
        Me.LCIRotationSpeed.Name = "LCIRotationSpeed"
        Me.LCIRotationSpeed.Size = New System.Drawing.Size(160, 46)
        Me.LCIRotationSpeed.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIRotationSpeed.Text = "Rotation Speed [deg/s]"
        Me.LCIRotationSpeed.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRotationSpeed.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCIFrequency
        '
        Me.LCIFrequency.Control = Me.Frequency
        Me.LCIFrequency.CustomizationFormText = "Minimum Elevation [deg]"
        Me.LCIFrequency.Location = New System.Drawing.Point(322, 0)
        Me.LCIFrequency.MinSize = New System.Drawing.Size(97, 45)
        Me.LCIFrequency.Name = "LCIFrequency"
        Me.LCIFrequency.Size = New System.Drawing.Size(162, 46)
        Me.LCIFrequency.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIFrequency.Text = "Center Frequency [GHz]"
        Me.LCIFrequency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIFrequency.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCIDataBW
        '
        Me.LCIDataBW.Control = Me.DataLoopBW
        Me.LCIDataBW.CustomizationFormText = "BW [kHz]"
        Me.LCIDataBW.Location = New System.Drawing.Point(0, 59)
        Me.LCIDataBW.Name = "LCIDataBW"
        Me.LCIDataBW.Size = New System.Drawing.Size(242, 45)
        Me.LCIDataBW.Text = "Receiver Bandwidth [kHz]"
        Me.LCIDataBW.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIDataBW.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDataBW.TextSize = New System.Drawing.Size(123, 13)
        Me.LCIDataBW.TextToControlDistance = 2
        '
        'LCITechLoss
        '
        Me.LCITechLoss.Control = Me.DataLoopDeg
        Me.LCITechLoss.CustomizationFormText = "BW [kHz]"
        Me.LCITechLoss.Location = New System.Drawing.Point(242, 59)
        Me.LCITechLoss.Name = "LCITechLoss"
        Me.LCITechLoss.Size = New System.Drawing.Size(242, 45)
        Me.LCITechLoss.Text = "Technological Losses [dB]"
        Me.LCITechLoss.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCITechLoss.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITechLoss.TextSize = New System.Drawing.Size(122, 13)
        Me.LCITechLoss.TextToControlDistance = 2
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 46)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(110, 1)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(484, 13)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'AirborneParsSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 127)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "AirborneParsSubForm"
        Me.Text = "AirborneParsSubForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.TiltAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RotationSpeed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLoopBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLoopDeg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITiltAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRotationSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDataBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITechLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCGMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TiltAngle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RotationSpeed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGSettings As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCITiltAngle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRotationSpeed As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Frequency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIFrequency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataLoopBW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIDataBW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataLoopDeg As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCITechLoss As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
