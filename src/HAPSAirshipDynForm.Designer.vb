<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HAPSAirshipDynForm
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
        Me.ID = New DevExpress.XtraEditors.TextEdit()
        Me.Longitude = New DevExpress.XtraEditors.TextEdit()
        Me.Latitude = New DevExpress.XtraEditors.TextEdit()
        Me.Altitude = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIAltitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Longitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Latitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Altitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ID)
        Me.LayoutControl1.Controls.Add(Me.Longitude)
        Me.LayoutControl1.Controls.Add(Me.Latitude)
        Me.LayoutControl1.Controls.Add(Me.Altitude)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(280, 420)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ID
        '
        Me.ID.EditValue = "HAPS"
        Me.ID.Location = New System.Drawing.Point(8, 43)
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
        Me.ID.Size = New System.Drawing.Size(264, 20)
        Me.ID.StyleController = Me.LayoutControl1
        Me.ID.TabIndex = 15
        '
        'Longitude
        '
        Me.Longitude.Location = New System.Drawing.Point(8, 97)
        Me.Longitude.MinimumSize = New System.Drawing.Size(81, 0)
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
        Me.Longitude.Size = New System.Drawing.Size(81, 20)
        Me.Longitude.StyleController = Me.LayoutControl1
        Me.Longitude.TabIndex = 16
        '
        'Latitude
        '
        Me.Latitude.Location = New System.Drawing.Point(99, 97)
        Me.Latitude.MinimumSize = New System.Drawing.Size(81, 0)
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
        Me.Latitude.Size = New System.Drawing.Size(81, 20)
        Me.Latitude.StyleController = Me.LayoutControl1
        Me.Latitude.TabIndex = 17
        '
        'Altitude
        '
        Me.Altitude.Location = New System.Drawing.Point(190, 97)
        Me.Altitude.MinimumSize = New System.Drawing.Size(81, 0)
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
        Me.Altitude.Size = New System.Drawing.Size(82, 20)
        Me.Altitude.StyleController = Me.LayoutControl1
        Me.Altitude.TabIndex = 18
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup1.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem4, Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(280, 420)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 179)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(110, 230)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(280, 241)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIID, Me.EmptySpaceItem3, Me.LCILatitude, Me.LCIAltitude, Me.LCILongitude, Me.EmptySpaceItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(280, 179)
        Me.LayoutControlGroup2.Text = "Airship Location"
        '
        'LCIAltitude
        '
        Me.LCIAltitude.Control = Me.Altitude
        Me.LCIAltitude.CustomizationFormText = "Altitude [km]"
        Me.LCIAltitude.Location = New System.Drawing.Point(182, 57)
        Me.LCIAltitude.Name = "LCIAltitude"
        Me.LCIAltitude.Size = New System.Drawing.Size(92, 45)
        Me.LCIAltitude.Text = "Altitude [km]"
        Me.LCIAltitude.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAltitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAltitude.TextSize = New System.Drawing.Size(61, 13)
        Me.LCIAltitude.TextToControlDistance = 2
        '
        'LCILatitude
        '
        Me.LCILatitude.Control = Me.Latitude
        Me.LCILatitude.CustomizationFormText = "Latitude [deg]"
        Me.LCILatitude.Location = New System.Drawing.Point(91, 57)
        Me.LCILatitude.Name = "LCILatitude"
        Me.LCILatitude.Size = New System.Drawing.Size(91, 45)
        Me.LCILatitude.Text = "Latitude [deg]"
        Me.LCILatitude.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCILatitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILatitude.TextSize = New System.Drawing.Size(68, 13)
        Me.LCILatitude.TextToControlDistance = 2
        '
        'LCILongitude
        '
        Me.LCILongitude.Control = Me.Longitude
        Me.LCILongitude.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitude.Location = New System.Drawing.Point(0, 57)
        Me.LCILongitude.Name = "LCILongitude"
        Me.LCILongitude.Size = New System.Drawing.Size(91, 45)
        Me.LCILongitude.Text = "Longitude [deg]"
        Me.LCILongitude.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCILongitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILongitude.TextSize = New System.Drawing.Size(76, 13)
        Me.LCILongitude.TextToControlDistance = 2
        '
        'LCIID
        '
        Me.LCIID.Control = Me.ID
        Me.LCIID.CustomizationFormText = "Earth Station Identifier"
        Me.LCIID.Location = New System.Drawing.Point(0, 0)
        Me.LCIID.MinSize = New System.Drawing.Size(1, 25)
        Me.LCIID.Name = "LCIID"
        Me.LCIID.Size = New System.Drawing.Size(274, 47)
        Me.LCIID.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIID.Text = "ID"
        Me.LCIID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIID.TextSize = New System.Drawing.Size(11, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 47)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(274, 10)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(274, 10)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(274, 10)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 102)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(274, 54)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(274, 54)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(274, 54)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'HAPSAirshipDynForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 420)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "HAPSAirshipDynForm"
        Me.Text = "HAPSAirshipDynForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Longitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Latitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Altitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Longitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Latitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Altitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIAltitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILatitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
