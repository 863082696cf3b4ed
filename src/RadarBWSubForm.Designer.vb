<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadarBWSubForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.BW = New DevExpress.XtraEditors.TextEdit()
        Me.DataLoopDeg = New DevExpress.XtraEditors.TextEdit()
        Me.CenterFrequency = New DevExpress.XtraEditors.TextEdit()
        Me.Elevation = New DevExpress.XtraEditors.TextEdit()
        Me.RotationSpeed = New DevExpress.XtraEditors.TextEdit()
        Me.LCGMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGRadar = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCICenterFrequency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITechDeg = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIElevation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRotation = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.BW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataLoopDeg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CenterFrequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Elevation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RotationSpeed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGRadar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICenterFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITechDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRotation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.BW)
        Me.LayoutControl1.Controls.Add(Me.DataLoopDeg)
        Me.LayoutControl1.Controls.Add(Me.CenterFrequency)
        Me.LayoutControl1.Controls.Add(Me.Elevation)
        Me.LayoutControl1.Controls.Add(Me.RotationSpeed)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(585, 254, 450, 400))
        Me.LayoutControl1.Root = Me.LCGMain
        Me.LayoutControl1.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'BW
        '
        Me.BW.Location = New System.Drawing.Point(170, 99)
        Me.BW.Name = "BW"
        Me.BW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.BW.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.BW.Properties.Appearance.Options.UseBackColor = True
        Me.BW.Properties.Appearance.Options.UseBorderColor = True
        Me.BW.Properties.Appearance.Options.UseTextOptions = True
        Me.BW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BW.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BW.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.BW.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.BW.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.BW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BW.Size = New System.Drawing.Size(150, 20)
        Me.BW.StyleController = Me.LayoutControl1
        Me.BW.TabIndex = 8
        '
        'DataLoopDeg
        '
        Me.DataLoopDeg.Location = New System.Drawing.Point(330, 99)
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
        Me.DataLoopDeg.Size = New System.Drawing.Size(152, 20)
        Me.DataLoopDeg.StyleController = Me.LayoutControl1
        Me.DataLoopDeg.TabIndex = 7
        '
        'CenterFrequency
        '
        Me.CenterFrequency.Location = New System.Drawing.Point(8, 99)
        Me.CenterFrequency.Name = "CenterFrequency"
        Me.CenterFrequency.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CenterFrequency.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CenterFrequency.Properties.Appearance.Options.UseBackColor = True
        Me.CenterFrequency.Properties.Appearance.Options.UseBorderColor = True
        Me.CenterFrequency.Properties.Appearance.Options.UseTextOptions = True
        Me.CenterFrequency.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CenterFrequency.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CenterFrequency.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.CenterFrequency.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CenterFrequency.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.CenterFrequency.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CenterFrequency.Size = New System.Drawing.Size(152, 20)
        Me.CenterFrequency.StyleController = Me.LayoutControl1
        Me.CenterFrequency.TabIndex = 8
        '
        'Elevation
        '
        Me.Elevation.Location = New System.Drawing.Point(8, 40)
        Me.Elevation.Name = "Elevation"
        Me.Elevation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Elevation.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Elevation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Elevation.Properties.Appearance.Options.UseBackColor = True
        Me.Elevation.Properties.Appearance.Options.UseBorderColor = True
        Me.Elevation.Properties.Appearance.Options.UseTextOptions = True
        Me.Elevation.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Elevation.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Elevation.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Elevation.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Elevation.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Elevation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Elevation.Size = New System.Drawing.Size(231, 20)
        Me.Elevation.StyleController = Me.LayoutControl1
        Me.Elevation.TabIndex = 19
        '
        'RotationSpeed
        '
        Me.RotationSpeed.Location = New System.Drawing.Point(249, 40)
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
        Me.RotationSpeed.Size = New System.Drawing.Size(233, 20)
        Me.RotationSpeed.StyleController = Me.LayoutControl1
        Me.RotationSpeed.TabIndex = 17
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
        Me.LCGMain.AppearanceGroup.Options.UseTextOptions = True
        Me.LCGMain.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LCGMain.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGMain.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGMain.GroupBordersVisible = False
        Me.LCGMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGRadar})
        Me.LCGMain.Name = "Root"
        Me.LCGMain.OptionsItemText.TextToControlDistance = 2
        Me.LCGMain.Size = New System.Drawing.Size(490, 127)
        Me.LCGMain.TextVisible = False
        '
        'LCGRadar
        '
        Me.LCGRadar.CustomizationFormText = "Carrier Recovery Loop"
        Me.LCGRadar.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCICenterFrequency, Me.LCIBW, Me.LCITechDeg, Me.EmptySpaceItem1, Me.LCIElevation, Me.LCIRotation})
        Me.LCGRadar.Location = New System.Drawing.Point(0, 0)
        Me.LCGRadar.Name = "LCGRadar"
        Me.LCGRadar.OptionsItemText.TextToControlDistance = 5
        Me.LCGRadar.OptionsTableLayoutItem.RowIndex = 1
        Me.LCGRadar.Size = New System.Drawing.Size(490, 127)
        Me.LCGRadar.Text = "Radar Settings"
        '
        'LCICenterFrequency
        '
        Me.LCICenterFrequency.Control = Me.CenterFrequency
        Me.LCICenterFrequency.CustomizationFormText = "BW [kHz]"
        Me.LCICenterFrequency.Location = New System.Drawing.Point(0, 59)
        Me.LCICenterFrequency.Name = "LCICenterFrequency"
        Me.LCICenterFrequency.Size = New System.Drawing.Size(162, 45)
        Me.LCICenterFrequency.Text = "Center Frequency [GHz]"
        Me.LCICenterFrequency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICenterFrequency.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCIBW
        '
        Me.LCIBW.Control = Me.BW
        Me.LCIBW.CustomizationFormText = "BW [kHz]"
        Me.LCIBW.Location = New System.Drawing.Point(162, 59)
        Me.LCIBW.Name = "LCIBW"
        Me.LCIBW.Size = New System.Drawing.Size(160, 45)
        Me.LCIBW.Text = "Bandwidth [kHz]"
        Me.LCIBW.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIBW.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCITechDeg
        '
        Me.LCITechDeg.Control = Me.DataLoopDeg
        Me.LCITechDeg.CustomizationFormText = "Tech. Deg. [dB]"
        Me.LCITechDeg.Location = New System.Drawing.Point(322, 59)
        Me.LCITechDeg.Name = "LCITechDeg"
        Me.LCITechDeg.Size = New System.Drawing.Size(162, 45)
        Me.LCITechDeg.Text = "Technological Loss [dB]"
        Me.LCITechDeg.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITechDeg.TextSize = New System.Drawing.Size(117, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 47)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(484, 12)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIElevation
        '
        Me.LCIElevation.Control = Me.Elevation
        Me.LCIElevation.CustomizationFormText = "Minimum Elevation [deg]"
        Me.LCIElevation.Location = New System.Drawing.Point(0, 0)
        Me.LCIElevation.MinSize = New System.Drawing.Size(126, 45)
        Me.LCIElevation.Name = "LCIElevation"
        Me.LCIElevation.Size = New System.Drawing.Size(241, 47)
        Me.LCIElevation.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIElevation.Text = "Elevation [deg]"
        Me.LCIElevation.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIElevation.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCIRotation
        '
        Me.LCIRotation.Control = Me.RotationSpeed
        Me.LCIRotation.CustomizationFormText = "Latitude [deg]"
        Me.LCIRotation.Location = New System.Drawing.Point(241, 0)
        Me.LCIRotation.MinSize = New System.Drawing.Size(108, 45)
        Me.LCIRotation.Name = "LCIRotation"
        Me.LCIRotation.Size = New System.Drawing.Size(243, 47)
        Me.LCIRotation.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIRotation.Text = "Rotation Speed [deg/s]"
        Me.LCIRotation.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRotation.TextSize = New System.Drawing.Size(117, 13)
        '
        'RadarBWSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 127)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "RadarBWSubForm"
        Me.Text = "RadarBWSubForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.BW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLoopDeg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CenterFrequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Elevation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RotationSpeed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGRadar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICenterFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITechDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRotation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCGMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataLoopDeg As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGRadar As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIBW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITechDeg As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CenterFrequency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCICenterFrequency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Elevation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RotationSpeed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIElevation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRotation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem

End Class
