<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ESDynSubForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ESDynSubForm))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.ID = New DevExpress.XtraEditors.TextEdit()
        Me.Longitude = New DevExpress.XtraEditors.TextEdit()
        Me.Latitude = New DevExpress.XtraEditors.TextEdit()
        Me.Altitude = New DevExpress.XtraEditors.TextEdit()
        Me.MinimumElevation = New DevExpress.XtraEditors.TextEdit()
        Me.LoadDB = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBoxStation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroupMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGDynamics = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGLLA = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILongitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAltitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIMinElevation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGfirstrow = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIComboStation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIOpenDB = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.OpenDB = New DevExpress.XtraEditors.SimpleButton()
        Me.LCIOpenDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Longitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Latitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Altitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimumElevation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxStation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGLLA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMinElevation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGfirstrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIComboStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIOpenDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIOpenDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.ID)
        Me.LayoutControl.Controls.Add(Me.Longitude)
        Me.LayoutControl.Controls.Add(Me.Latitude)
        Me.LayoutControl.Controls.Add(Me.Altitude)
        Me.LayoutControl.Controls.Add(Me.MinimumElevation)
        Me.LayoutControl.Controls.Add(Me.LoadDB)
        Me.LayoutControl.Controls.Add(Me.ComboBoxStation)
        Me.LayoutControl.Controls.Add(Me.LabelControl1)
        Me.LayoutControl.Controls.Add(Me.OpenDB)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(701, 163, 450, 400)
        Me.LayoutControl.Root = Me.LayoutControlGroupMain
        Me.LayoutControl.Size = New System.Drawing.Size(490, 190)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'ID
        '
        Me.ID.Location = New System.Drawing.Point(5, 37)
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
        Me.ID.Size = New System.Drawing.Size(228, 20)
        Me.ID.StyleController = Me.LayoutControl
        Me.ID.TabIndex = 15
        '
        'Longitude
        '
        Me.Longitude.Location = New System.Drawing.Point(5, 89)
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
        Me.Longitude.Size = New System.Drawing.Size(157, 20)
        Me.Longitude.StyleController = Me.LayoutControl
        Me.Longitude.TabIndex = 16
        '
        'Latitude
        '
        Me.Latitude.Location = New System.Drawing.Point(166, 89)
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
        Me.Latitude.Size = New System.Drawing.Size(158, 20)
        Me.Latitude.StyleController = Me.LayoutControl
        Me.Latitude.TabIndex = 17
        '
        'Altitude
        '
        Me.Altitude.Location = New System.Drawing.Point(328, 89)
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
        Me.Altitude.Size = New System.Drawing.Size(157, 20)
        Me.Altitude.StyleController = Me.LayoutControl
        Me.Altitude.TabIndex = 18
        '
        'MinimumElevation
        '
        Me.MinimumElevation.Location = New System.Drawing.Point(166, 144)
        Me.MinimumElevation.Name = "MinimumElevation"
        Me.MinimumElevation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MinimumElevation.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.MinimumElevation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MinimumElevation.Properties.Appearance.Options.UseBackColor = True
        Me.MinimumElevation.Properties.Appearance.Options.UseBorderColor = True
        Me.MinimumElevation.Properties.Appearance.Options.UseTextOptions = True
        Me.MinimumElevation.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MinimumElevation.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MinimumElevation.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.MinimumElevation.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MinimumElevation.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.MinimumElevation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MinimumElevation.Size = New System.Drawing.Size(158, 20)
        Me.MinimumElevation.StyleController = Me.LayoutControl
        Me.MinimumElevation.TabIndex = 19
        '
        'LoadDB
        '
        Me.LoadDB.AllowFocus = False
        Me.LoadDB.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.LoadDB.Appearance.BorderColor = System.Drawing.Color.LightSlateGray
        Me.LoadDB.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadDB.Appearance.ForeColor = System.Drawing.Color.White
        Me.LoadDB.Appearance.Options.UseBackColor = True
        Me.LoadDB.Appearance.Options.UseBorderColor = True
        Me.LoadDB.Appearance.Options.UseFont = True
        Me.LoadDB.Appearance.Options.UseForeColor = True
        Me.LoadDB.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.LoadDB.AppearanceHovered.Options.UseBackColor = True
        Me.LoadDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadDB.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LoadDB.ImageOptions.Image = CType(resources.GetObject("OpenDB.ImageOptions.Image"), System.Drawing.Image)
        Me.LoadDB.Location = New System.Drawing.Point(351, 37)
        Me.LoadDB.MaximumSize = New System.Drawing.Size(24, 20)
        Me.LoadDB.MinimumSize = New System.Drawing.Size(24, 20)
        Me.LoadDB.Name = "LoadDB"
        Me.LoadDB.Size = New System.Drawing.Size(24, 20)
        Me.LoadDB.StyleController = Me.LayoutControl
        Me.LoadDB.TabIndex = 20
        Me.LoadDB.Text = "Load Database"
        '
        'ComboBoxStation
        '
        Me.ComboBoxStation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBoxStation.Location = New System.Drawing.Point(377, 37)
        Me.ComboBoxStation.Name = "ComboBoxStation"
        Me.ComboBoxStation.Properties.AllowFocused = False
        Me.ComboBoxStation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ComboBoxStation.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ComboBoxStation.Properties.Appearance.Options.UseBorderColor = True
        Me.ComboBoxStation.Properties.Appearance.Options.UseForeColor = True
        Me.ComboBoxStation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        SerializableAppearanceObject2.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject2.Options.UseBorderColor = True
        Me.ComboBoxStation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ComboBoxStation.Size = New System.Drawing.Size(108, 20)
        Me.ComboBoxStation.StyleController = Me.LayoutControl
        Me.ComboBoxStation.TabIndex = 21
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(325, 20)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(160, 10)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(160, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(160, 15)
        Me.LabelControl1.StyleController = Me.LayoutControl
        Me.LabelControl1.TabIndex = 33
        Me.LabelControl1.Text = "EARTH STATIONS DATABASE"
        '
        'LayoutControlGroupMain
        '
        Me.LayoutControlGroupMain.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroupMain.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroupMain.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroupMain.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroupMain.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroupMain.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroupMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroupMain.GroupBordersVisible = False
        Me.LayoutControlGroupMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGDynamics})
        Me.LayoutControlGroupMain.Name = "Root"
        Me.LayoutControlGroupMain.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroupMain.Size = New System.Drawing.Size(490, 190)
        Me.LayoutControlGroupMain.TextVisible = False
        '
        'LCGDynamics
        '
        Me.LCGDynamics.CustomizationFormText = "Dynamics Settings"
        Me.LCGDynamics.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup3})
        Me.LCGDynamics.Location = New System.Drawing.Point(0, 0)
        Me.LCGDynamics.Name = "LCGDynamics"
        Me.LCGDynamics.OptionsItemText.TextToControlDistance = 5
        Me.LCGDynamics.Size = New System.Drawing.Size(490, 190)
        Me.LCGDynamics.Text = "Earth Station Location"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGLLA, Me.LCGfirstrow})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(484, 167)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup2"
        '
        'LCGLLA
        '
        Me.LCGLLA.GroupBordersVisible = False
        Me.LCGLLA.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILongitude, Me.LCILatitude, Me.LCIAltitude, Me.EmptySpaceItem5, Me.LCIMinElevation, Me.EmptySpaceItem6, Me.EmptySpaceItem7, Me.EmptySpaceItem8})
        Me.LCGLLA.Location = New System.Drawing.Point(0, 52)
        Me.LCGLLA.Name = "LCGLLA"
        Me.LCGLLA.OptionsItemText.TextToControlDistance = 5
        Me.LCGLLA.Size = New System.Drawing.Size(484, 115)
        Me.LCGLLA.TextVisible = False
        '
        'LCILongitude
        '
        Me.LCILongitude.Control = Me.Longitude
        Me.LCILongitude.CustomizationFormText = "Longitude "
        Me.LCILongitude.Location = New System.Drawing.Point(0, 0)
        Me.LCILongitude.Name = "LCILongitude"
        Me.LCILongitude.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILongitude.Size = New System.Drawing.Size(161, 39)
        Me.LCILongitude.Text = "Longitude [deg]"
        Me.LCILongitude.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCILongitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILongitude.TextSize = New System.Drawing.Size(76, 13)
        Me.LCILongitude.TextToControlDistance = 2
        '
        'LCILatitude
        '
        Me.LCILatitude.Control = Me.Latitude
        Me.LCILatitude.CustomizationFormText = "Latitude [deg]"
        Me.LCILatitude.Location = New System.Drawing.Point(161, 0)
        Me.LCILatitude.Name = "LCILatitude"
        Me.LCILatitude.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILatitude.Size = New System.Drawing.Size(162, 39)
        Me.LCILatitude.Text = "Latitude [deg]"
        Me.LCILatitude.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCILatitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILatitude.TextSize = New System.Drawing.Size(68, 13)
        Me.LCILatitude.TextToControlDistance = 2
        '
        'LCIAltitude
        '
        Me.LCIAltitude.Control = Me.Altitude
        Me.LCIAltitude.CustomizationFormText = "Altitude [km]"
        Me.LCIAltitude.Location = New System.Drawing.Point(323, 0)
        Me.LCIAltitude.Name = "LCIAltitude"
        Me.LCIAltitude.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAltitude.Size = New System.Drawing.Size(161, 39)
        Me.LCIAltitude.Text = "Altitude [km]"
        Me.LCIAltitude.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAltitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAltitude.TextSize = New System.Drawing.Size(61, 13)
        Me.LCIAltitude.TextToControlDistance = 2
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(323, 55)
        Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(161, 39)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(161, 39)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(161, 39)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIMinElevation
        '
        Me.LCIMinElevation.Control = Me.MinimumElevation
        Me.LCIMinElevation.CustomizationFormText = "Minimum Elevation [deg]"
        Me.LCIMinElevation.Location = New System.Drawing.Point(161, 55)
        Me.LCIMinElevation.MaxSize = New System.Drawing.Size(0, 39)
        Me.LCIMinElevation.MinSize = New System.Drawing.Size(126, 39)
        Me.LCIMinElevation.Name = "LCIMinElevation"
        Me.LCIMinElevation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMinElevation.Size = New System.Drawing.Size(162, 39)
        Me.LCIMinElevation.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMinElevation.Text = "Minimum Elevation [deg]"
        Me.LCIMinElevation.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIMinElevation.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMinElevation.TextSize = New System.Drawing.Size(116, 13)
        Me.LCIMinElevation.TextToControlDistance = 2
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 55)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(110, 30)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(161, 39)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 94)
        Me.EmptySpaceItem7.MinSize = New System.Drawing.Size(110, 20)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(484, 21)
        Me.EmptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 39)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(484, 16)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGfirstrow
        '
        Me.LCGfirstrow.GroupBordersVisible = False
        Me.LCGfirstrow.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem3, Me.LCIID, Me.LCIComboStation, Me.LCIOpenDB, Me.LayoutControlItem1, Me.EmptySpaceItem1, Me.LCIOpenDB1})
        Me.LCGfirstrow.Location = New System.Drawing.Point(0, 0)
        Me.LCGfirstrow.Name = "LCGfirstrow"
        Me.LCGfirstrow.OptionsItemText.TextToControlDistance = 5
        Me.LCGfirstrow.Size = New System.Drawing.Size(484, 52)
        Me.LCGfirstrow.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 39)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(110, 10)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(484, 13)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIID
        '
        Me.LCIID.Control = Me.ID
        Me.LCIID.CustomizationFormText = "Earth Station Identifier"
        Me.LCIID.Location = New System.Drawing.Point(0, 0)
        Me.LCIID.MaxSize = New System.Drawing.Size(232, 39)
        Me.LCIID.MinSize = New System.Drawing.Size(232, 39)
        Me.LCIID.Name = "LCIID"
        Me.LCIID.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIID.Size = New System.Drawing.Size(232, 39)
        Me.LCIID.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIID.Text = "Earth Station Identifier"
        Me.LCIID.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIID.TextSize = New System.Drawing.Size(110, 13)
        Me.LCIID.TextToControlDistance = 2
        '
        'LCIComboStation
        '
        Me.LCIComboStation.Control = Me.ComboBoxStation
        Me.LCIComboStation.CustomizationFormText = "LCIComboStation"
        Me.LCIComboStation.Location = New System.Drawing.Point(372, 15)
        Me.LCIComboStation.Name = "LCIComboStation"
        Me.LCIComboStation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIComboStation.Size = New System.Drawing.Size(112, 24)
        Me.LCIComboStation.Text = "Choose Station from DB"
        Me.LCIComboStation.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIComboStation.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIComboStation.TextVisible = False
        '
        'LCIOpenDB
        '
        Me.LCIOpenDB.Control = Me.LoadDB
        Me.LCIOpenDB.CustomizationFormText = "LCIESDB"
        Me.LCIOpenDB.Location = New System.Drawing.Point(346, 15)
        Me.LCIOpenDB.MaxSize = New System.Drawing.Size(26, 0)
        Me.LCIOpenDB.MinSize = New System.Drawing.Size(26, 20)
        Me.LCIOpenDB.Name = "LCIOpenDB"
        Me.LCIOpenDB.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 2, 2)
        Me.LCIOpenDB.Size = New System.Drawing.Size(26, 24)
        Me.LCIOpenDB.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIOpenDB.Text = "LCIESDB"
        Me.LCIOpenDB.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIOpenDB.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(320, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(164, 15)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(232, 0)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(10, 30)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(88, 39)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'OpenDB
        '
        Me.OpenDB.AllowFocus = False
        Me.OpenDB.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.OpenDB.Appearance.BorderColor = System.Drawing.Color.LightSlateGray
        Me.OpenDB.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDB.Appearance.ForeColor = System.Drawing.Color.White
        Me.OpenDB.Appearance.Options.UseBackColor = True
        Me.OpenDB.Appearance.Options.UseBorderColor = True
        Me.OpenDB.Appearance.Options.UseFont = True
        Me.OpenDB.Appearance.Options.UseForeColor = True
        Me.OpenDB.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.OpenDB.AppearanceHovered.Options.UseBackColor = True
        Me.OpenDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenDB.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.OpenDB.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.OpenDB.Location = New System.Drawing.Point(325, 37)
        Me.OpenDB.MaximumSize = New System.Drawing.Size(24, 20)
        Me.OpenDB.MinimumSize = New System.Drawing.Size(24, 20)
        Me.OpenDB.Name = "OpenDB"
        Me.OpenDB.Size = New System.Drawing.Size(24, 20)
        Me.OpenDB.StyleController = Me.LayoutControl
        Me.OpenDB.TabIndex = 20
        Me.OpenDB.Text = "Open Database Management"
        '
        'LCIOpenDB1
        '
        Me.LCIOpenDB1.Control = Me.OpenDB
        Me.LCIOpenDB1.CustomizationFormText = "LCIESDB"
        Me.LCIOpenDB1.Location = New System.Drawing.Point(320, 15)
        Me.LCIOpenDB1.MaxSize = New System.Drawing.Size(26, 0)
        Me.LCIOpenDB1.MinSize = New System.Drawing.Size(26, 20)
        Me.LCIOpenDB1.Name = "LCIOpenDB1"
        Me.LCIOpenDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 2, 2)
        Me.LCIOpenDB1.Size = New System.Drawing.Size(26, 24)
        Me.LCIOpenDB1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIOpenDB1.Text = "LCIESDB"
        Me.LCIOpenDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIOpenDB1.TextVisible = False
        '
        'ESDynSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 190)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ESDynSubForm"
        Me.Text = "DynESSubForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Longitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Latitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Altitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimumElevation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxStation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGLLA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMinElevation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGfirstrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIComboStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIOpenDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIOpenDB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroupMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Longitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Latitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Altitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MinimumElevation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGDynamics As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILatitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAltitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMinElevation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCGLLA As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCGfirstrow As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LoadDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComboBoxStation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIComboStation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIOpenDB As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents OpenDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIOpenDB1 As DevExpress.XtraLayout.LayoutControlItem
End Class
