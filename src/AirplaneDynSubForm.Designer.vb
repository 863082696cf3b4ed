<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AirplaneDynSubForm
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ID = New DevExpress.XtraEditors.TextEdit()
        Me.LongitudeStart = New DevExpress.XtraEditors.TextEdit()
        Me.LongitudeEnd = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LatitudeStart = New DevExpress.XtraEditors.TextEdit()
        Me.AltitudeStart = New DevExpress.XtraEditors.TextEdit()
        Me.LatitudeEnd = New DevExpress.XtraEditors.TextEdit()
        Me.AltitudeEnd = New DevExpress.XtraEditors.TextEdit()
        Me.LCGMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGDynamics = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAltitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAltitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongitudeStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongitudeEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LatitudeStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AltitudeStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LatitudeEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AltitudeEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.ID)
        Me.LayoutControl1.Controls.Add(Me.LongitudeStart)
        Me.LayoutControl1.Controls.Add(Me.LongitudeEnd)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.LatitudeStart)
        Me.LayoutControl1.Controls.Add(Me.AltitudeStart)
        Me.LayoutControl1.Controls.Add(Me.LatitudeEnd)
        Me.LayoutControl1.Controls.Add(Me.AltitudeEnd)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LCGMain
        Me.LayoutControl1.Size = New System.Drawing.Size(490, 190)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(8, 70)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(148, 0)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(148, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(148, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 19
        Me.LabelControl1.Text = "Longitude [deg]"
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
        'LongitudeStart
        '
        Me.LongitudeStart.Location = New System.Drawing.Point(66, 93)
        Me.LongitudeStart.Name = "LongitudeStart"
        Me.LongitudeStart.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LongitudeStart.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.LongitudeStart.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LongitudeStart.Properties.Appearance.Options.UseBackColor = True
        Me.LongitudeStart.Properties.Appearance.Options.UseBorderColor = True
        Me.LongitudeStart.Properties.Appearance.Options.UseTextOptions = True
        Me.LongitudeStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LongitudeStart.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LongitudeStart.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.LongitudeStart.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LongitudeStart.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.LongitudeStart.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LongitudeStart.Size = New System.Drawing.Size(90, 20)
        Me.LongitudeStart.StyleController = Me.LayoutControl1
        Me.LongitudeStart.TabIndex = 16
        '
        'LongitudeEnd
        '
        Me.LongitudeEnd.Location = New System.Drawing.Point(66, 123)
        Me.LongitudeEnd.Name = "LongitudeEnd"
        Me.LongitudeEnd.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LongitudeEnd.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.LongitudeEnd.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LongitudeEnd.Properties.Appearance.Options.UseBackColor = True
        Me.LongitudeEnd.Properties.Appearance.Options.UseBorderColor = True
        Me.LongitudeEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.LongitudeEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LongitudeEnd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LongitudeEnd.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.LongitudeEnd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LongitudeEnd.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.LongitudeEnd.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LongitudeEnd.Size = New System.Drawing.Size(90, 20)
        Me.LongitudeEnd.StyleController = Me.LayoutControl1
        Me.LongitudeEnd.TabIndex = 16
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Location = New System.Drawing.Point(166, 70)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(148, 0)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(148, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(148, 13)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "Latitude [deg]"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Location = New System.Drawing.Point(324, 70)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(148, 0)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(148, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(148, 13)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 19
        Me.LabelControl3.Text = "Altitude [km]"
        '
        'LatitudeStart
        '
        Me.LatitudeStart.Location = New System.Drawing.Point(224, 93)
        Me.LatitudeStart.Name = "LatitudeStart"
        Me.LatitudeStart.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LatitudeStart.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.LatitudeStart.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LatitudeStart.Properties.Appearance.Options.UseBackColor = True
        Me.LatitudeStart.Properties.Appearance.Options.UseBorderColor = True
        Me.LatitudeStart.Properties.Appearance.Options.UseTextOptions = True
        Me.LatitudeStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LatitudeStart.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LatitudeStart.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.LatitudeStart.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LatitudeStart.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.LatitudeStart.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LatitudeStart.Size = New System.Drawing.Size(90, 20)
        Me.LatitudeStart.StyleController = Me.LayoutControl1
        Me.LatitudeStart.TabIndex = 16
        '
        'AltitudeStart
        '
        Me.AltitudeStart.Location = New System.Drawing.Point(382, 93)
        Me.AltitudeStart.Name = "AltitudeStart"
        Me.AltitudeStart.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.AltitudeStart.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.AltitudeStart.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AltitudeStart.Properties.Appearance.Options.UseBackColor = True
        Me.AltitudeStart.Properties.Appearance.Options.UseBorderColor = True
        Me.AltitudeStart.Properties.Appearance.Options.UseTextOptions = True
        Me.AltitudeStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AltitudeStart.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AltitudeStart.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.AltitudeStart.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.AltitudeStart.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.AltitudeStart.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AltitudeStart.Size = New System.Drawing.Size(100, 20)
        Me.AltitudeStart.StyleController = Me.LayoutControl1
        Me.AltitudeStart.TabIndex = 16
        '
        'LatitudeEnd
        '
        Me.LatitudeEnd.Location = New System.Drawing.Point(224, 123)
        Me.LatitudeEnd.Name = "LatitudeEnd"
        Me.LatitudeEnd.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LatitudeEnd.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.LatitudeEnd.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LatitudeEnd.Properties.Appearance.Options.UseBackColor = True
        Me.LatitudeEnd.Properties.Appearance.Options.UseBorderColor = True
        Me.LatitudeEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.LatitudeEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LatitudeEnd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LatitudeEnd.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.LatitudeEnd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LatitudeEnd.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.LatitudeEnd.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LatitudeEnd.Size = New System.Drawing.Size(90, 20)
        Me.LatitudeEnd.StyleController = Me.LayoutControl1
        Me.LatitudeEnd.TabIndex = 16
        '
        'AltitudeEnd
        '
        Me.AltitudeEnd.Location = New System.Drawing.Point(382, 123)
        Me.AltitudeEnd.Name = "AltitudeEnd"
        Me.AltitudeEnd.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.AltitudeEnd.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.AltitudeEnd.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AltitudeEnd.Properties.Appearance.Options.UseBackColor = True
        Me.AltitudeEnd.Properties.Appearance.Options.UseBorderColor = True
        Me.AltitudeEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.AltitudeEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AltitudeEnd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AltitudeEnd.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.AltitudeEnd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.AltitudeEnd.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.AltitudeEnd.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AltitudeEnd.Size = New System.Drawing.Size(100, 20)
        Me.AltitudeEnd.StyleController = Me.LayoutControl1
        Me.AltitudeEnd.TabIndex = 16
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
        Me.LCGMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGDynamics, Me.EmptySpaceItem1})
        Me.LCGMain.Name = "Root"
        Me.LCGMain.OptionsItemText.TextToControlDistance = 2
        Me.LCGMain.Size = New System.Drawing.Size(490, 190)
        Me.LCGMain.TextVisible = False
        '
        'LCGDynamics
        '
        Me.LCGDynamics.CustomizationFormText = "Dynamics Settings"
        Me.LCGDynamics.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIID, Me.LCILongitudeStart, Me.LCILongitudeEnd, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LCILatitudeStart, Me.LCIAltitudeStart, Me.LCILatitudeEnd, Me.LCIAltitudeEnd})
        Me.LCGDynamics.Location = New System.Drawing.Point(0, 0)
        Me.LCGDynamics.Name = "LCGDynamics"
        Me.LCGDynamics.OptionsItemText.TextToControlDistance = 2
        Me.LCGDynamics.Size = New System.Drawing.Size(490, 151)
        Me.LCGDynamics.Text = "Dynamics"
        '
        'LCIID
        '
        Me.LCIID.Control = Me.ID
        Me.LCIID.CustomizationFormText = "Earth Station Identifier"
        Me.LCIID.Location = New System.Drawing.Point(0, 0)
        Me.LCIID.Name = "LCIID"
        Me.LCIID.Size = New System.Drawing.Size(484, 45)
        Me.LCIID.Text = "Air Plane ID"
        Me.LCIID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIID.TextSize = New System.Drawing.Size(56, 13)
        '
        'LCILongitudeStart
        '
        Me.LCILongitudeStart.Control = Me.LongitudeStart
        Me.LCILongitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCILongitudeStart.Location = New System.Drawing.Point(0, 68)
        Me.LCILongitudeStart.Name = "LCILongitudeStart"
        Me.LCILongitudeStart.Size = New System.Drawing.Size(158, 30)
        Me.LCILongitudeStart.Text = "Start"
        Me.LCILongitudeStart.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILongitudeStart.TextSize = New System.Drawing.Size(56, 13)
        '
        'LCILongitudeEnd
        '
        Me.LCILongitudeEnd.Control = Me.LongitudeEnd
        Me.LCILongitudeEnd.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitudeEnd.ImageOptions.ImageToTextDistance = 2
        Me.LCILongitudeEnd.Location = New System.Drawing.Point(0, 98)
        Me.LCILongitudeEnd.Name = "LCILongitudeEnd"
        Me.LCILongitudeEnd.Size = New System.Drawing.Size(158, 30)
        Me.LCILongitudeEnd.Text = "End"
        Me.LCILongitudeEnd.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILongitudeEnd.TextSize = New System.Drawing.Size(56, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 45)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(158, 23)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl2
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(158, 45)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(158, 23)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl3
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(316, 45)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(168, 23)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCILatitudeStart
        '
        Me.LCILatitudeStart.Control = Me.LatitudeStart
        Me.LCILatitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCILatitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCILatitudeStart.Location = New System.Drawing.Point(158, 68)
        Me.LCILatitudeStart.Name = "LCILatitudeStart"
        Me.LCILatitudeStart.Size = New System.Drawing.Size(158, 30)
        Me.LCILatitudeStart.Text = "Start"
        Me.LCILatitudeStart.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILatitudeStart.TextSize = New System.Drawing.Size(56, 13)
        '
        'LCIAltitudeStart
        '
        Me.LCIAltitudeStart.Control = Me.AltitudeStart
        Me.LCIAltitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCIAltitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCIAltitudeStart.Location = New System.Drawing.Point(316, 68)
        Me.LCIAltitudeStart.Name = "LCIAltitudeStart"
        Me.LCIAltitudeStart.Size = New System.Drawing.Size(168, 30)
        Me.LCIAltitudeStart.Text = "Start"
        Me.LCIAltitudeStart.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAltitudeStart.TextSize = New System.Drawing.Size(56, 13)
        '
        'LCILatitudeEnd
        '
        Me.LCILatitudeEnd.Control = Me.LatitudeEnd
        Me.LCILatitudeEnd.CustomizationFormText = "Longitude [deg]"
        Me.LCILatitudeEnd.ImageOptions.ImageToTextDistance = 2
        Me.LCILatitudeEnd.Location = New System.Drawing.Point(158, 98)
        Me.LCILatitudeEnd.Name = "LCILatitudeEnd"
        Me.LCILatitudeEnd.Size = New System.Drawing.Size(158, 30)
        Me.LCILatitudeEnd.Text = "End"
        Me.LCILatitudeEnd.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILatitudeEnd.TextSize = New System.Drawing.Size(56, 13)
        '
        'LCIAltitudeEnd
        '
        Me.LCIAltitudeEnd.Control = Me.AltitudeEnd
        Me.LCIAltitudeEnd.CustomizationFormText = "Longitude [deg]"
        Me.LCIAltitudeEnd.ImageOptions.ImageToTextDistance = 2
        Me.LCIAltitudeEnd.Location = New System.Drawing.Point(316, 98)
        Me.LCIAltitudeEnd.Name = "LCIAltitudeEnd"
        Me.LCIAltitudeEnd.Size = New System.Drawing.Size(168, 30)
        Me.LCIAltitudeEnd.Text = "End"
        Me.LCIAltitudeEnd.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAltitudeEnd.TextSize = New System.Drawing.Size(56, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 151)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(490, 39)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'AirplaneDynSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 190)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Office 2013"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "AirplaneDynSubForm"
        Me.Text = "AirplaneDynSubForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongitudeStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongitudeEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LatitudeStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AltitudeStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LatitudeEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AltitudeEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCGMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LongitudeStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGDynamics As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LongitudeEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCILongitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LatitudeStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AltitudeStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCILatitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAltitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LatitudeEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AltitudeEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCILatitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAltitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
