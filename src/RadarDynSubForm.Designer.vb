<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadarDynSubForm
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
        Me.Longitude = New DevExpress.XtraEditors.TextEdit()
        Me.Latitude = New DevExpress.XtraEditors.TextEdit()
        Me.Altitude = New DevExpress.XtraEditors.TextEdit()
        Me.ID = New DevExpress.XtraEditors.TextEdit()
        Me.LCGMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGDynamics = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAltitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Longitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Latitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Altitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.Longitude)
        Me.LayoutControl1.Controls.Add(Me.Latitude)
        Me.LayoutControl1.Controls.Add(Me.Altitude)
        Me.LayoutControl1.Controls.Add(Me.ID)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(852, 314, 450, 400)
        Me.LayoutControl1.Root = Me.LCGMain
        Me.LayoutControl1.Size = New System.Drawing.Size(490, 190)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Longitude
        '
        Me.Longitude.Location = New System.Drawing.Point(8, 85)
        Me.Longitude.Name = "Longitude"
        Me.Longitude.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Longitude.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Longitude.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Longitude.Properties.Appearance.Options.UseBackColor = True
        Me.Longitude.Properties.Appearance.Options.UseBorderColor = True
        Me.Longitude.Properties.Appearance.Options.UseTextOptions = True
        Me.Longitude.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Longitude.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Longitude.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Longitude.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Longitude.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Longitude.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Longitude.Size = New System.Drawing.Size(152, 20)
        Me.Longitude.StyleController = Me.LayoutControl1
        Me.Longitude.TabIndex = 16
        '
        'Latitude
        '
        Me.Latitude.Location = New System.Drawing.Point(170, 85)
        Me.Latitude.Name = "Latitude"
        Me.Latitude.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Latitude.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Latitude.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Latitude.Properties.Appearance.Options.UseBackColor = True
        Me.Latitude.Properties.Appearance.Options.UseBorderColor = True
        Me.Latitude.Properties.Appearance.Options.UseTextOptions = True
        Me.Latitude.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Latitude.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Latitude.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Latitude.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Latitude.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Latitude.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Latitude.Size = New System.Drawing.Size(150, 20)
        Me.Latitude.StyleController = Me.LayoutControl1
        Me.Latitude.TabIndex = 17
        '
        'Altitude
        '
        Me.Altitude.Location = New System.Drawing.Point(330, 85)
        Me.Altitude.Name = "Altitude"
        Me.Altitude.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Altitude.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Altitude.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Altitude.Properties.Appearance.Options.UseBackColor = True
        Me.Altitude.Properties.Appearance.Options.UseBorderColor = True
        Me.Altitude.Properties.Appearance.Options.UseTextOptions = True
        Me.Altitude.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Altitude.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Altitude.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Altitude.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Altitude.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Altitude.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Altitude.Size = New System.Drawing.Size(152, 20)
        Me.Altitude.StyleController = Me.LayoutControl1
        Me.Altitude.TabIndex = 18
        '
        'ID
        '
        Me.ID.Location = New System.Drawing.Point(8, 40)
        Me.ID.Name = "ID"
        Me.ID.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ID.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.ID.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ID.Properties.Appearance.Options.UseBackColor = True
        Me.ID.Properties.Appearance.Options.UseBorderColor = True
        Me.ID.Properties.Appearance.Options.UseTextOptions = True
        Me.ID.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ID.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ID.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ID.Size = New System.Drawing.Size(474, 20)
        Me.ID.StyleController = Me.LayoutControl1
        Me.ID.TabIndex = 15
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
        Me.LCGMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGMain.GroupBordersVisible = False
        Me.LCGMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGDynamics, Me.EmptySpaceItem1})
        Me.LCGMain.Name = "Root"
        Me.LCGMain.OptionsItemText.TextToControlDistance = 2
        Me.LCGMain.Size = New System.Drawing.Size(490, 190)
        Me.LCGMain.TextVisible = False
        '
        'LCGDynamics
        '
        Me.LCGDynamics.CustomizationFormText = "Dynamics Settings"
        Me.LCGDynamics.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIID, Me.LCILatitude, Me.LCILongitude, Me.LCIAltitude})
        Me.LCGDynamics.Location = New System.Drawing.Point(0, 0)
        Me.LCGDynamics.Name = "LCGDynamics"
        Me.LCGDynamics.OptionsItemText.TextToControlDistance = 2
        Me.LCGDynamics.Size = New System.Drawing.Size(490, 113)
        Me.LCGDynamics.Text = "Terrestrial Radar Location"
        '
        'LCIID
        '
        Me.LCIID.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIID.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIID.Control = Me.ID
        Me.LCIID.CustomizationFormText = "Earth Station Identifier"
        Me.LCIID.Location = New System.Drawing.Point(0, 0)
        Me.LCIID.Name = "LCIID"
        Me.LCIID.Size = New System.Drawing.Size(484, 45)
        Me.LCIID.Text = "Radar Identifier"
        Me.LCIID.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIID.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCILatitude
        '
        Me.LCILatitude.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCILatitude.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCILatitude.Control = Me.Latitude
        Me.LCILatitude.CustomizationFormText = "Latitude [deg]"
        Me.LCILatitude.Location = New System.Drawing.Point(162, 45)
        Me.LCILatitude.Name = "LCILatitude"
        Me.LCILatitude.Size = New System.Drawing.Size(160, 45)
        Me.LCILatitude.Text = "Latitude [deg]"
        Me.LCILatitude.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILatitude.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCILongitude
        '
        Me.LCILongitude.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCILongitude.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCILongitude.Control = Me.Longitude
        Me.LCILongitude.Location = New System.Drawing.Point(0, 45)
        Me.LCILongitude.Name = "LCILongitude"
        Me.LCILongitude.Size = New System.Drawing.Size(162, 45)
        Me.LCILongitude.Text = "Longitude [deg]"
        Me.LCILongitude.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILongitude.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIAltitude
        '
        Me.LCIAltitude.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIAltitude.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIAltitude.Control = Me.Altitude
        Me.LCIAltitude.CustomizationFormText = "Altitude [km]"
        Me.LCIAltitude.Location = New System.Drawing.Point(322, 45)
        Me.LCIAltitude.Name = "LCIAltitude"
        Me.LCIAltitude.Size = New System.Drawing.Size(162, 45)
        Me.LCIAltitude.Text = "Altitude [km]"
        Me.LCIAltitude.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAltitude.TextSize = New System.Drawing.Size(76, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 113)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 6)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 4)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(490, 77)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'RadarDynSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 190)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "RadarDynSubForm"
        Me.Text = "RadarDynSubForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Longitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Latitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Altitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCGMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGDynamics As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Longitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Latitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Altitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCILongitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILatitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAltitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
