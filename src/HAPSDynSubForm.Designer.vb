<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HAPSDynSubForm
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
        Me.LongitudeStart = New DevExpress.XtraEditors.TextEdit()
        Me.LongitudeEnd = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LatitudeStart = New DevExpress.XtraEditors.TextEdit()
        Me.LatitudeEnd = New DevExpress.XtraEditors.TextEdit()
        Me.LimitedArea = New DevExpress.XtraEditors.CheckButton()
        Me.SurfaceArea = New DevExpress.XtraEditors.TextEdit()
        Me.Terrestrial = New DevExpress.XtraEditors.CheckButton()
        Me.Maritime = New DevExpress.XtraEditors.CheckButton()
        Me.ID = New DevExpress.XtraEditors.TextEdit()
        Me.NumberStations = New DevExpress.XtraEditors.TextEdit()
        Me.AltitudeStation = New DevExpress.XtraEditors.TextEdit()
        Me.DeplArea = New DevExpress.XtraEditors.CheckButton()
        Me.DeplDistance = New DevExpress.XtraEditors.CheckButton()
        Me.DistanceStation = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGDynamics = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGArea = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILongitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINadirTiltAngle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILimitation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITerrestrial = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIButterworth1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIINumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMalt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCITerrestrial1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITerrestrial2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGDistance = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIDistance = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LongitudeStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongitudeEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LatitudeStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LatitudeEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurfaceArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberStations.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AltitudeStation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistanceStation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINadirTiltAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILimitation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITerrestrial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButterworth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIINumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMalt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITerrestrial1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITerrestrial2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LongitudeStart)
        Me.LayoutControl1.Controls.Add(Me.LongitudeEnd)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.LatitudeStart)
        Me.LayoutControl1.Controls.Add(Me.LatitudeEnd)
        Me.LayoutControl1.Controls.Add(Me.LimitedArea)
        Me.LayoutControl1.Controls.Add(Me.SurfaceArea)
        Me.LayoutControl1.Controls.Add(Me.Terrestrial)
        Me.LayoutControl1.Controls.Add(Me.Maritime)
        Me.LayoutControl1.Controls.Add(Me.ID)
        Me.LayoutControl1.Controls.Add(Me.NumberStations)
        Me.LayoutControl1.Controls.Add(Me.AltitudeStation)
        Me.LayoutControl1.Controls.Add(Me.DeplArea)
        Me.LayoutControl1.Controls.Add(Me.DeplDistance)
        Me.LayoutControl1.Controls.Add(Me.DistanceStation)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(385, 236, 450, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(490, 190)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LongitudeStart
        '
        Me.LongitudeStart.Location = New System.Drawing.Point(109, 99)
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
        Me.LongitudeStart.Size = New System.Drawing.Size(81, 20)
        Me.LongitudeStart.StyleController = Me.LayoutControl1
        Me.LongitudeStart.TabIndex = 16
        '
        'LongitudeEnd
        '
        Me.LongitudeEnd.Location = New System.Drawing.Point(194, 99)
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
        Me.LongitudeEnd.Size = New System.Drawing.Size(81, 20)
        Me.LongitudeEnd.StyleController = Me.LayoutControl1
        Me.LongitudeEnd.TabIndex = 16
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(112, 79)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(160, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 19
        Me.LabelControl1.Text = "Longitude Range [deg]"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Location = New System.Drawing.Point(282, 79)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(160, 13)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "Latitude Range [deg]"
        '
        'LatitudeStart
        '
        Me.LatitudeStart.Location = New System.Drawing.Point(279, 99)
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
        Me.LatitudeStart.Size = New System.Drawing.Size(100, 20)
        Me.LatitudeStart.StyleController = Me.LayoutControl1
        Me.LatitudeStart.TabIndex = 16
        '
        'LatitudeEnd
        '
        Me.LatitudeEnd.Location = New System.Drawing.Point(383, 99)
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
        Me.LatitudeEnd.Size = New System.Drawing.Size(100, 20)
        Me.LatitudeEnd.StyleController = Me.LayoutControl1
        Me.LatitudeEnd.TabIndex = 16
        '
        'LimitedArea
        '
        Me.LimitedArea.AllowFocus = False
        Me.LimitedArea.Appearance.BackColor = System.Drawing.Color.White
        Me.LimitedArea.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LimitedArea.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitedArea.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LimitedArea.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.LimitedArea.Appearance.Options.UseBackColor = True
        Me.LimitedArea.Appearance.Options.UseBorderColor = True
        Me.LimitedArea.Appearance.Options.UseFont = True
        Me.LimitedArea.Appearance.Options.UseForeColor = True
        Me.LimitedArea.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.LimitedArea.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.LimitedArea.AppearancePressed.Options.UseBackColor = True
        Me.LimitedArea.AppearancePressed.Options.UseForeColor = True
        Me.LimitedArea.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LimitedArea.Location = New System.Drawing.Point(109, 124)
        Me.LimitedArea.MaximumSize = New System.Drawing.Size(0, 41)
        Me.LimitedArea.MinimumSize = New System.Drawing.Size(0, 44)
        Me.LimitedArea.Name = "LimitedArea"
        Me.LimitedArea.Size = New System.Drawing.Size(166, 44)
        Me.LimitedArea.StyleController = Me.LayoutControl1
        Me.LimitedArea.TabIndex = 14
        Me.LimitedArea.Text = "Limitation..."
        '
        'SurfaceArea
        '
        Me.SurfaceArea.EditValue = ""
        Me.SurfaceArea.Location = New System.Drawing.Point(282, 145)
        Me.SurfaceArea.Name = "SurfaceArea"
        Me.SurfaceArea.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SurfaceArea.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SurfaceArea.Properties.Appearance.Options.UseBackColor = True
        Me.SurfaceArea.Properties.Appearance.Options.UseBorderColor = True
        Me.SurfaceArea.Properties.Appearance.Options.UseTextOptions = True
        Me.SurfaceArea.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SurfaceArea.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SurfaceArea.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.SurfaceArea.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SurfaceArea.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.SurfaceArea.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SurfaceArea.Size = New System.Drawing.Size(198, 20)
        Me.SurfaceArea.StyleController = Me.LayoutControl1
        Me.SurfaceArea.TabIndex = 7
        '
        'Terrestrial
        '
        Me.Terrestrial.AllowFocus = False
        Me.Terrestrial.Appearance.BackColor = System.Drawing.Color.White
        Me.Terrestrial.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Terrestrial.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terrestrial.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Terrestrial.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Terrestrial.Appearance.Options.UseBackColor = True
        Me.Terrestrial.Appearance.Options.UseBorderColor = True
        Me.Terrestrial.Appearance.Options.UseFont = True
        Me.Terrestrial.Appearance.Options.UseForeColor = True
        Me.Terrestrial.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.Terrestrial.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Terrestrial.AppearanceDisabled.Options.UseBackColor = True
        Me.Terrestrial.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.Terrestrial.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Terrestrial.AppearancePressed.Options.UseBackColor = True
        Me.Terrestrial.AppearancePressed.Options.UseForeColor = True
        Me.Terrestrial.Checked = True
        Me.Terrestrial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Terrestrial.Location = New System.Drawing.Point(5, 76)
        Me.Terrestrial.MaximumSize = New System.Drawing.Size(100, 44)
        Me.Terrestrial.MinimumSize = New System.Drawing.Size(100, 44)
        Me.Terrestrial.Name = "Terrestrial"
        Me.Terrestrial.Size = New System.Drawing.Size(100, 44)
        Me.Terrestrial.StyleController = Me.LayoutControl1
        Me.Terrestrial.TabIndex = 14
        Me.Terrestrial.Text = "Terrestrial" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stations"
        '
        'Maritime
        '
        Me.Maritime.AllowFocus = False
        Me.Maritime.Appearance.BackColor = System.Drawing.Color.White
        Me.Maritime.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Maritime.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Maritime.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Maritime.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Maritime.Appearance.Options.UseBackColor = True
        Me.Maritime.Appearance.Options.UseBorderColor = True
        Me.Maritime.Appearance.Options.UseFont = True
        Me.Maritime.Appearance.Options.UseForeColor = True
        Me.Maritime.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.Maritime.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.Maritime.AppearanceDisabled.Options.UseBackColor = True
        Me.Maritime.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.Maritime.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Maritime.AppearancePressed.Options.UseBackColor = True
        Me.Maritime.AppearancePressed.Options.UseForeColor = True
        Me.Maritime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Maritime.Location = New System.Drawing.Point(5, 124)
        Me.Maritime.MaximumSize = New System.Drawing.Size(100, 44)
        Me.Maritime.MinimumSize = New System.Drawing.Size(100, 44)
        Me.Maritime.Name = "Maritime"
        Me.Maritime.Size = New System.Drawing.Size(100, 44)
        Me.Maritime.StyleController = Me.LayoutControl1
        Me.Maritime.TabIndex = 14
        Me.Maritime.Text = "Maritime" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stations"
        '
        'ID
        '
        Me.ID.Location = New System.Drawing.Point(5, -12)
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
        Me.ID.Size = New System.Drawing.Size(225, 20)
        Me.ID.StyleController = Me.LayoutControl1
        Me.ID.TabIndex = 15
        '
        'NumberStations
        '
        Me.NumberStations.Location = New System.Drawing.Point(283, -12)
        Me.NumberStations.Name = "NumberStations"
        Me.NumberStations.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NumberStations.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.NumberStations.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.NumberStations.Properties.Appearance.Options.UseBackColor = True
        Me.NumberStations.Properties.Appearance.Options.UseBorderColor = True
        Me.NumberStations.Properties.Appearance.Options.UseTextOptions = True
        Me.NumberStations.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NumberStations.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NumberStations.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.NumberStations.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NumberStations.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.NumberStations.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.NumberStations.Size = New System.Drawing.Size(98, 20)
        Me.NumberStations.StyleController = Me.LayoutControl1
        Me.NumberStations.TabIndex = 15
        '
        'AltitudeStation
        '
        Me.AltitudeStation.Location = New System.Drawing.Point(385, -12)
        Me.AltitudeStation.Name = "AltitudeStation"
        Me.AltitudeStation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.AltitudeStation.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.AltitudeStation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AltitudeStation.Properties.Appearance.Options.UseBackColor = True
        Me.AltitudeStation.Properties.Appearance.Options.UseBorderColor = True
        Me.AltitudeStation.Properties.Appearance.Options.UseTextOptions = True
        Me.AltitudeStation.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AltitudeStation.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AltitudeStation.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.AltitudeStation.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.AltitudeStation.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.AltitudeStation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AltitudeStation.Size = New System.Drawing.Size(98, 20)
        Me.AltitudeStation.StyleController = Me.LayoutControl1
        Me.AltitudeStation.TabIndex = 15
        '
        'DeplArea
        '
        Me.DeplArea.AllowFocus = False
        Me.DeplArea.Appearance.BackColor = System.Drawing.Color.White
        Me.DeplArea.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DeplArea.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeplArea.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.DeplArea.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DeplArea.Appearance.Options.UseBackColor = True
        Me.DeplArea.Appearance.Options.UseBorderColor = True
        Me.DeplArea.Appearance.Options.UseFont = True
        Me.DeplArea.Appearance.Options.UseForeColor = True
        Me.DeplArea.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.DeplArea.AppearanceDisabled.Options.UseBackColor = True
        Me.DeplArea.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.DeplArea.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.DeplArea.AppearancePressed.Options.UseBackColor = True
        Me.DeplArea.AppearancePressed.Options.UseForeColor = True
        Me.DeplArea.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeplArea.Location = New System.Drawing.Point(5, 12)
        Me.DeplArea.MaximumSize = New System.Drawing.Size(70, 20)
        Me.DeplArea.MinimumSize = New System.Drawing.Size(237, 20)
        Me.DeplArea.Name = "DeplArea"
        Me.DeplArea.Size = New System.Drawing.Size(237, 20)
        Me.DeplArea.StyleController = Me.LayoutControl1
        Me.DeplArea.TabIndex = 14
        Me.DeplArea.Text = "Deployment: Area"
        '
        'DeplDistance
        '
        Me.DeplDistance.AllowFocus = False
        Me.DeplDistance.Appearance.BackColor = System.Drawing.Color.White
        Me.DeplDistance.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DeplDistance.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeplDistance.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.DeplDistance.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DeplDistance.Appearance.Options.UseBackColor = True
        Me.DeplDistance.Appearance.Options.UseBorderColor = True
        Me.DeplDistance.Appearance.Options.UseFont = True
        Me.DeplDistance.Appearance.Options.UseForeColor = True
        Me.DeplDistance.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.DeplDistance.AppearanceDisabled.Options.UseBackColor = True
        Me.DeplDistance.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.DeplDistance.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.DeplDistance.AppearancePressed.Options.UseBackColor = True
        Me.DeplDistance.AppearancePressed.Options.UseForeColor = True
        Me.DeplDistance.Checked = True
        Me.DeplDistance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeplDistance.Location = New System.Drawing.Point(246, 12)
        Me.DeplDistance.MaximumSize = New System.Drawing.Size(70, 20)
        Me.DeplDistance.MinimumSize = New System.Drawing.Size(237, 20)
        Me.DeplDistance.Name = "DeplDistance"
        Me.DeplDistance.Size = New System.Drawing.Size(237, 20)
        Me.DeplDistance.StyleController = Me.LayoutControl1
        Me.DeplDistance.TabIndex = 14
        Me.DeplDistance.Text = "Deployment: Distance"
        '
        'DistanceStation
        '
        Me.DistanceStation.Location = New System.Drawing.Point(146, 51)
        Me.DistanceStation.Name = "DistanceStation"
        Me.DistanceStation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.DistanceStation.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.DistanceStation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DistanceStation.Properties.Appearance.Options.UseBackColor = True
        Me.DistanceStation.Properties.Appearance.Options.UseBorderColor = True
        Me.DistanceStation.Properties.Appearance.Options.UseTextOptions = True
        Me.DistanceStation.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DistanceStation.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DistanceStation.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.DistanceStation.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DistanceStation.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.DistanceStation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DistanceStation.Size = New System.Drawing.Size(196, 20)
        Me.DistanceStation.StyleController = Me.LayoutControl1
        Me.DistanceStation.TabIndex = 15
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
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGDynamics})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(488, 222)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGDynamics
        '
        Me.LCGDynamics.CustomizationFormText = "Dynamics Settings"
        Me.LCGDynamics.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGArea, Me.LCIID, Me.LCIINumber, Me.LCIMalt, Me.EmptySpaceItem2, Me.LCITerrestrial1, Me.LCITerrestrial2, Me.EmptySpaceItem1, Me.LCGDistance})
        Me.LCGDynamics.Location = New System.Drawing.Point(0, 0)
        Me.LCGDynamics.Name = "LCGDynamics"
        Me.LCGDynamics.OptionsItemText.TextToControlDistance = 2
        Me.LCGDynamics.Size = New System.Drawing.Size(488, 222)
        Me.LCGDynamics.Text = "HAPS Stations Location"
        '
        'LCGArea
        '
        Me.LCGArea.CustomizationFormText = "LayoutControlGroup1"
        Me.LCGArea.GroupBordersVisible = False
        Me.LCGArea.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILongitudeStart, Me.LCILongitudeEnd, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LCILatitudeStart, Me.LCILatitudeEnd, Me.LCINadirTiltAngle, Me.LCILimitation, Me.LCITerrestrial, Me.LCIButterworth1})
        Me.LCGArea.Location = New System.Drawing.Point(0, 103)
        Me.LCGArea.Name = "LCGArea"
        Me.LCGArea.OptionsItemText.TextToControlDistance = 5
        Me.LCGArea.Size = New System.Drawing.Size(482, 96)
        Me.LCGArea.Text = "LayoutControlGroup1"
        '
        'LCILongitudeStart
        '
        Me.LCILongitudeStart.Control = Me.LongitudeStart
        Me.LCILongitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCILongitudeStart.Location = New System.Drawing.Point(104, 23)
        Me.LCILongitudeStart.Name = "LCILongitudeStart"
        Me.LCILongitudeStart.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILongitudeStart.Size = New System.Drawing.Size(85, 25)
        Me.LCILongitudeStart.Text = "Start"
        Me.LCILongitudeStart.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILongitudeStart.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILongitudeStart.TextVisible = False
        '
        'LCILongitudeEnd
        '
        Me.LCILongitudeEnd.Control = Me.LongitudeEnd
        Me.LCILongitudeEnd.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitudeEnd.ImageOptions.ImageToTextDistance = 2
        Me.LCILongitudeEnd.Location = New System.Drawing.Point(189, 23)
        Me.LCILongitudeEnd.Name = "LCILongitudeEnd"
        Me.LCILongitudeEnd.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILongitudeEnd.Size = New System.Drawing.Size(85, 25)
        Me.LCILongitudeEnd.Text = "End"
        Me.LCILongitudeEnd.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILongitudeEnd.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILongitudeEnd.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(104, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(170, 23)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl2
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(274, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(208, 23)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(208, 23)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(208, 23)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCILatitudeStart
        '
        Me.LCILatitudeStart.Control = Me.LatitudeStart
        Me.LCILatitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCILatitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCILatitudeStart.Location = New System.Drawing.Point(274, 23)
        Me.LCILatitudeStart.MaxSize = New System.Drawing.Size(104, 25)
        Me.LCILatitudeStart.MinSize = New System.Drawing.Size(104, 25)
        Me.LCILatitudeStart.Name = "LCILatitudeStart"
        Me.LCILatitudeStart.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILatitudeStart.Size = New System.Drawing.Size(104, 25)
        Me.LCILatitudeStart.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILatitudeStart.Text = "Start"
        Me.LCILatitudeStart.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILatitudeStart.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILatitudeStart.TextVisible = False
        '
        'LCILatitudeEnd
        '
        Me.LCILatitudeEnd.Control = Me.LatitudeEnd
        Me.LCILatitudeEnd.CustomizationFormText = "Longitude [deg]"
        Me.LCILatitudeEnd.ImageOptions.ImageToTextDistance = 2
        Me.LCILatitudeEnd.Location = New System.Drawing.Point(378, 23)
        Me.LCILatitudeEnd.MaxSize = New System.Drawing.Size(104, 25)
        Me.LCILatitudeEnd.MinSize = New System.Drawing.Size(104, 25)
        Me.LCILatitudeEnd.Name = "LCILatitudeEnd"
        Me.LCILatitudeEnd.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILatitudeEnd.Size = New System.Drawing.Size(104, 25)
        Me.LCILatitudeEnd.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILatitudeEnd.Text = "End"
        Me.LCILatitudeEnd.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILatitudeEnd.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILatitudeEnd.TextVisible = False
        '
        'LCINadirTiltAngle
        '
        Me.LCINadirTiltAngle.Control = Me.SurfaceArea
        Me.LCINadirTiltAngle.CustomizationFormText = "Nadir Tilt Angle [deg]"
        Me.LCINadirTiltAngle.Location = New System.Drawing.Point(274, 48)
        Me.LCINadirTiltAngle.MaxSize = New System.Drawing.Size(208, 48)
        Me.LCINadirTiltAngle.MinSize = New System.Drawing.Size(208, 48)
        Me.LCINadirTiltAngle.Name = "LCINadirTiltAngle"
        Me.LCINadirTiltAngle.Size = New System.Drawing.Size(208, 48)
        Me.LCINadirTiltAngle.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCINadirTiltAngle.Text = "Surface Area [km2]"
        Me.LCINadirTiltAngle.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCINadirTiltAngle.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCINadirTiltAngle.TextSize = New System.Drawing.Size(93, 13)
        Me.LCINadirTiltAngle.TextToControlDistance = 5
        '
        'LCILimitation
        '
        Me.LCILimitation.Control = Me.LimitedArea
        Me.LCILimitation.CustomizationFormText = "LCIButterworth"
        Me.LCILimitation.Location = New System.Drawing.Point(104, 48)
        Me.LCILimitation.Name = "LCILimitation"
        Me.LCILimitation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILimitation.Size = New System.Drawing.Size(170, 48)
        Me.LCILimitation.Text = "LCIButterworth"
        Me.LCILimitation.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILimitation.TextVisible = False
        '
        'LCITerrestrial
        '
        Me.LCITerrestrial.Control = Me.Terrestrial
        Me.LCITerrestrial.CustomizationFormText = "LCIButterworth"
        Me.LCITerrestrial.Location = New System.Drawing.Point(0, 0)
        Me.LCITerrestrial.Name = "LCITerrestrial"
        Me.LCITerrestrial.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITerrestrial.Size = New System.Drawing.Size(104, 48)
        Me.LCITerrestrial.TextSize = New System.Drawing.Size(0, 0)
        Me.LCITerrestrial.TextVisible = False
        '
        'LCIButterworth1
        '
        Me.LCIButterworth1.Control = Me.Maritime
        Me.LCIButterworth1.CustomizationFormText = "LCIButterworth"
        Me.LCIButterworth1.Location = New System.Drawing.Point(0, 48)
        Me.LCIButterworth1.Name = "LCIButterworth1"
        Me.LCIButterworth1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIButterworth1.Size = New System.Drawing.Size(104, 48)
        Me.LCIButterworth1.Text = "LCIMaritime"
        Me.LCIButterworth1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButterworth1.TextVisible = False
        '
        'LCIID
        '
        Me.LCIID.Control = Me.ID
        Me.LCIID.CustomizationFormText = "Earth Station Identifier"
        Me.LCIID.Location = New System.Drawing.Point(0, 0)
        Me.LCIID.MaxSize = New System.Drawing.Size(229, 39)
        Me.LCIID.MinSize = New System.Drawing.Size(229, 39)
        Me.LCIID.Name = "LCIID"
        Me.LCIID.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIID.Size = New System.Drawing.Size(229, 39)
        Me.LCIID.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIID.Text = "HAPS System ID"
        Me.LCIID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIID.TextSize = New System.Drawing.Size(143, 13)
        '
        'LCIINumber
        '
        Me.LCIINumber.Control = Me.NumberStations
        Me.LCIINumber.CustomizationFormText = "Earth Station Identifier"
        Me.LCIINumber.Location = New System.Drawing.Point(278, 0)
        Me.LCIINumber.MaxSize = New System.Drawing.Size(102, 39)
        Me.LCIINumber.MinSize = New System.Drawing.Size(102, 39)
        Me.LCIINumber.Name = "LCIINumber"
        Me.LCIINumber.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIINumber.Size = New System.Drawing.Size(102, 39)
        Me.LCIINumber.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIINumber.Text = "Number of Stations"
        Me.LCIINumber.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIINumber.TextSize = New System.Drawing.Size(143, 13)
        '
        'LCIMalt
        '
        Me.LCIMalt.Control = Me.AltitudeStation
        Me.LCIMalt.CustomizationFormText = "Earth Station Identifier"
        Me.LCIMalt.Location = New System.Drawing.Point(380, 0)
        Me.LCIMalt.MaxSize = New System.Drawing.Size(102, 39)
        Me.LCIMalt.MinSize = New System.Drawing.Size(102, 39)
        Me.LCIMalt.Name = "LCIMalt"
        Me.LCIMalt.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMalt.Size = New System.Drawing.Size(102, 39)
        Me.LCIMalt.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMalt.Text = "Altitude [km]"
        Me.LCIMalt.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMalt.TextSize = New System.Drawing.Size(143, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(229, 0)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(49, 39)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(49, 39)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(49, 39)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCITerrestrial1
        '
        Me.LCITerrestrial1.Control = Me.DeplArea
        Me.LCITerrestrial1.CustomizationFormText = "LCIButterworth"
        Me.LCITerrestrial1.Location = New System.Drawing.Point(0, 39)
        Me.LCITerrestrial1.MaxSize = New System.Drawing.Size(241, 24)
        Me.LCITerrestrial1.MinSize = New System.Drawing.Size(241, 24)
        Me.LCITerrestrial1.Name = "LCITerrestrial1"
        Me.LCITerrestrial1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITerrestrial1.Size = New System.Drawing.Size(241, 24)
        Me.LCITerrestrial1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCITerrestrial1.Text = "LCITerrestrial"
        Me.LCITerrestrial1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCITerrestrial1.TextVisible = False
        '
        'LCITerrestrial2
        '
        Me.LCITerrestrial2.Control = Me.DeplDistance
        Me.LCITerrestrial2.CustomizationFormText = "LCIButterworth"
        Me.LCITerrestrial2.Location = New System.Drawing.Point(241, 39)
        Me.LCITerrestrial2.MaxSize = New System.Drawing.Size(241, 24)
        Me.LCITerrestrial2.MinSize = New System.Drawing.Size(241, 24)
        Me.LCITerrestrial2.Name = "LCITerrestrial2"
        Me.LCITerrestrial2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITerrestrial2.Size = New System.Drawing.Size(241, 24)
        Me.LCITerrestrial2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCITerrestrial2.Text = "LCITerrestrial"
        Me.LCITerrestrial2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCITerrestrial2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 102)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 1)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(482, 1)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGDistance
        '
        Me.LCGDistance.GroupBordersVisible = False
        Me.LCGDistance.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIDistance, Me.EmptySpaceItem3, Me.EmptySpaceItem4})
        Me.LCGDistance.Location = New System.Drawing.Point(0, 63)
        Me.LCGDistance.Name = "LCGDistance"
        Me.LCGDistance.OptionsItemText.TextToControlDistance = 5
        Me.LCGDistance.Size = New System.Drawing.Size(482, 39)
        '
        'LCIDistance
        '
        Me.LCIDistance.Control = Me.DistanceStation
        Me.LCIDistance.CustomizationFormText = "Earth Station Identifier"
        Me.LCIDistance.Location = New System.Drawing.Point(141, 0)
        Me.LCIDistance.MaxSize = New System.Drawing.Size(200, 0)
        Me.LCIDistance.MinSize = New System.Drawing.Size(200, 39)
        Me.LCIDistance.Name = "LCIDistance"
        Me.LCIDistance.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDistance.Size = New System.Drawing.Size(200, 39)
        Me.LCIDistance.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDistance.Text = "Stations Distance from Airship"
        Me.LCIDistance.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDistance.TextSize = New System.Drawing.Size(143, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(141, 0)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(141, 10)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(141, 39)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(341, 0)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(141, 0)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(141, 10)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(141, 39)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'HAPSDynSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 190)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "HAPSDynSubForm"
        Me.Text = "HAPSDynSubForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LongitudeStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongitudeEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LatitudeStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LatitudeEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurfaceArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberStations.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AltitudeStation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistanceStation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINadirTiltAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILimitation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITerrestrial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButterworth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIINumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMalt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITerrestrial1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITerrestrial2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LongitudeStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LongitudeEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LatitudeStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LatitudeEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LimitedArea As DevExpress.XtraEditors.CheckButton
    Friend WithEvents SurfaceArea As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Terrestrial As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Maritime As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NumberStations As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AltitudeStation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGDynamics As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCGArea As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCILongitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILatitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILatitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCINadirTiltAngle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILimitation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITerrestrial As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIButterworth1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIINumber As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMalt As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DeplArea As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCITerrestrial1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DeplDistance As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCITerrestrial2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DistanceStation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIDistance As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGDistance As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
End Class
