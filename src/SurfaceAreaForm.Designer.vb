<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SurfaceAreaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SurfaceAreaForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Compute = New DevExpress.XtraEditors.SimpleButton()
        Me.LongitudeStart = New DevExpress.XtraEditors.TextEdit()
        Me.LongitudeEnd = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LatitudeStart = New DevExpress.XtraEditors.TextEdit()
        Me.LatitudeEnd = New DevExpress.XtraEditors.TextEdit()
        Me.SurfaceArea = New DevExpress.XtraEditors.TextEdit()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.Longitude1 = New DevExpress.XtraEditors.TextEdit()
        Me.Latitude1 = New DevExpress.XtraEditors.TextEdit()
        Me.South = New DevExpress.XtraEditors.TextEdit()
        Me.East = New DevExpress.XtraEditors.TextEdit()
        Me.LimitedArea = New DevExpress.XtraEditors.CheckButton()
        Me.LabelRAANGSO = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILC6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitude1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitude1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDistanceSouth = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDistanceEast = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILC1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCINadirTiltAngle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILimitation = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LongitudeStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongitudeEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LatitudeStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LatitudeEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurfaceArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Longitude1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Latitude1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.South.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.East.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitude1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitude1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDistanceSouth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDistanceEast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINadirTiltAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILimitation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.Compute)
        Me.LayoutControl1.Controls.Add(Me.LongitudeStart)
        Me.LayoutControl1.Controls.Add(Me.LongitudeEnd)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.LatitudeStart)
        Me.LayoutControl1.Controls.Add(Me.LatitudeEnd)
        Me.LayoutControl1.Controls.Add(Me.SurfaceArea)
        Me.LayoutControl1.Controls.Add(Me.CloseButton)
        Me.LayoutControl1.Controls.Add(Me.Longitude1)
        Me.LayoutControl1.Controls.Add(Me.Latitude1)
        Me.LayoutControl1.Controls.Add(Me.South)
        Me.LayoutControl1.Controls.Add(Me.East)
        Me.LayoutControl1.Controls.Add(Me.LimitedArea)
        Me.LayoutControl1.Controls.Add(Me.LabelRAANGSO)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(485, 214)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Compute
        '
        Me.Compute.AllowFocus = False
        Me.Compute.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Compute.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Compute.Appearance.ForeColor = System.Drawing.Color.White
        Me.Compute.Appearance.Options.UseBackColor = True
        Me.Compute.Appearance.Options.UseBorderColor = True
        Me.Compute.Appearance.Options.UseForeColor = True
        Me.Compute.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.Compute.AppearanceHovered.Options.UseBackColor = True
        Me.Compute.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Compute.Location = New System.Drawing.Point(266, 141)
        Me.Compute.MaximumSize = New System.Drawing.Size(210, 0)
        Me.Compute.MinimumSize = New System.Drawing.Size(210, 38)
        Me.Compute.Name = "Compute"
        Me.Compute.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.Compute.Size = New System.Drawing.Size(210, 38)
        Me.Compute.StyleController = Me.LayoutControl1
        Me.Compute.TabIndex = 20
        Me.Compute.Text = "CALCULATE COORDINATES"
        '
        'LongitudeStart
        '
        Me.LongitudeStart.Location = New System.Drawing.Point(9, 49)
        Me.LongitudeStart.MaximumSize = New System.Drawing.Size(100, 0)
        Me.LongitudeStart.MinimumSize = New System.Drawing.Size(100, 0)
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
        Me.LongitudeStart.Size = New System.Drawing.Size(100, 20)
        Me.LongitudeStart.StyleController = Me.LayoutControl1
        Me.LongitudeStart.TabIndex = 16
        '
        'LongitudeEnd
        '
        Me.LongitudeEnd.Location = New System.Drawing.Point(119, 49)
        Me.LongitudeEnd.MaximumSize = New System.Drawing.Size(100, 0)
        Me.LongitudeEnd.MinimumSize = New System.Drawing.Size(100, 0)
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
        Me.LongitudeEnd.Size = New System.Drawing.Size(100, 20)
        Me.LongitudeEnd.StyleController = Me.LayoutControl1
        Me.LongitudeEnd.TabIndex = 16
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(9, 31)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(100, 0)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(190, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(190, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 19
        Me.LabelControl1.Text = "Longitude Range [deg]"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Location = New System.Drawing.Point(9, 79)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(190, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(190, 13)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 19
        Me.LabelControl3.Text = "Latitude Range [deg]"
        '
        'LatitudeStart
        '
        Me.LatitudeStart.Location = New System.Drawing.Point(9, 97)
        Me.LatitudeStart.MaximumSize = New System.Drawing.Size(100, 0)
        Me.LatitudeStart.MinimumSize = New System.Drawing.Size(100, 0)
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
        Me.LatitudeEnd.Location = New System.Drawing.Point(119, 97)
        Me.LatitudeEnd.MaximumSize = New System.Drawing.Size(100, 0)
        Me.LatitudeEnd.MinimumSize = New System.Drawing.Size(100, 0)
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
        'SurfaceArea
        '
        Me.SurfaceArea.EditValue = ""
        Me.SurfaceArea.Location = New System.Drawing.Point(9, 159)
        Me.SurfaceArea.MaximumSize = New System.Drawing.Size(90, 0)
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
        Me.SurfaceArea.Size = New System.Drawing.Size(90, 20)
        Me.SurfaceArea.StyleController = Me.LayoutControl1
        Me.SurfaceArea.TabIndex = 7
        '
        'CloseButton
        '
        Me.CloseButton.AllowFocus = False
        Me.CloseButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CloseButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CloseButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CloseButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CloseButton.Appearance.Options.UseBackColor = True
        Me.CloseButton.Appearance.Options.UseBorderColor = True
        Me.CloseButton.Appearance.Options.UseFont = True
        Me.CloseButton.Appearance.Options.UseForeColor = True
        Me.CloseButton.AppearanceDisabled.BorderColor = System.Drawing.Color.Transparent
        Me.CloseButton.AppearanceDisabled.Options.UseBorderColor = True
        Me.CloseButton.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.CloseButton.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.CloseButton.AppearanceHovered.Options.UseBackColor = True
        Me.CloseButton.AppearanceHovered.Options.UseBorderColor = True
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CloseButton.ImageOptions.Image = CType(resources.GetObject("CloseButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(3, 189)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.CloseButton.Size = New System.Drawing.Size(479, 22)
        Me.CloseButton.StyleController = Me.LayoutControl1
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "CLOSE"
        '
        'Longitude1
        '
        Me.Longitude1.EditValue = ""
        Me.Longitude1.Location = New System.Drawing.Point(266, 49)
        Me.Longitude1.MaximumSize = New System.Drawing.Size(100, 0)
        Me.Longitude1.MinimumSize = New System.Drawing.Size(100, 0)
        Me.Longitude1.Name = "Longitude1"
        Me.Longitude1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Longitude1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Longitude1.Properties.Appearance.Options.UseBackColor = True
        Me.Longitude1.Properties.Appearance.Options.UseBorderColor = True
        Me.Longitude1.Properties.Appearance.Options.UseTextOptions = True
        Me.Longitude1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Longitude1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Longitude1.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Longitude1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Longitude1.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Longitude1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Longitude1.Size = New System.Drawing.Size(100, 20)
        Me.Longitude1.StyleController = Me.LayoutControl1
        Me.Longitude1.TabIndex = 7
        '
        'Latitude1
        '
        Me.Latitude1.EditValue = ""
        Me.Latitude1.Location = New System.Drawing.Point(376, 49)
        Me.Latitude1.MaximumSize = New System.Drawing.Size(100, 0)
        Me.Latitude1.MinimumSize = New System.Drawing.Size(100, 0)
        Me.Latitude1.Name = "Latitude1"
        Me.Latitude1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Latitude1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Latitude1.Properties.Appearance.Options.UseBackColor = True
        Me.Latitude1.Properties.Appearance.Options.UseBorderColor = True
        Me.Latitude1.Properties.Appearance.Options.UseTextOptions = True
        Me.Latitude1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Latitude1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Latitude1.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Latitude1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Latitude1.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Latitude1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Latitude1.Size = New System.Drawing.Size(100, 20)
        Me.Latitude1.StyleController = Me.LayoutControl1
        Me.Latitude1.TabIndex = 7
        '
        'South
        '
        Me.South.EditValue = ""
        Me.South.Location = New System.Drawing.Point(266, 97)
        Me.South.MaximumSize = New System.Drawing.Size(100, 0)
        Me.South.MinimumSize = New System.Drawing.Size(100, 0)
        Me.South.Name = "South"
        Me.South.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.South.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.South.Properties.Appearance.Options.UseBackColor = True
        Me.South.Properties.Appearance.Options.UseBorderColor = True
        Me.South.Properties.Appearance.Options.UseTextOptions = True
        Me.South.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.South.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.South.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.South.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.South.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.South.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.South.Size = New System.Drawing.Size(100, 20)
        Me.South.StyleController = Me.LayoutControl1
        Me.South.TabIndex = 7
        '
        'East
        '
        Me.East.EditValue = ""
        Me.East.Location = New System.Drawing.Point(376, 97)
        Me.East.MaximumSize = New System.Drawing.Size(100, 0)
        Me.East.MinimumSize = New System.Drawing.Size(100, 0)
        Me.East.Name = "East"
        Me.East.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.East.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.East.Properties.Appearance.Options.UseBackColor = True
        Me.East.Properties.Appearance.Options.UseBorderColor = True
        Me.East.Properties.Appearance.Options.UseTextOptions = True
        Me.East.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.East.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.East.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.East.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.East.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.East.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.East.Size = New System.Drawing.Size(100, 20)
        Me.East.StyleController = Me.LayoutControl1
        Me.East.TabIndex = 7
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
        Me.LimitedArea.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.LimitedArea.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.LimitedArea.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.LimitedArea.AppearanceHovered.Options.UseBackColor = True
        Me.LimitedArea.AppearanceHovered.Options.UseBorderColor = True
        Me.LimitedArea.AppearanceHovered.Options.UseForeColor = True
        Me.LimitedArea.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.LimitedArea.AppearancePressed.BackColor2 = System.Drawing.Color.ForestGreen
        Me.LimitedArea.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.LimitedArea.AppearancePressed.Options.UseBackColor = True
        Me.LimitedArea.AppearancePressed.Options.UseForeColor = True
        Me.LimitedArea.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LimitedArea.Location = New System.Drawing.Point(112, 141)
        Me.LimitedArea.MaximumSize = New System.Drawing.Size(0, 38)
        Me.LimitedArea.MinimumSize = New System.Drawing.Size(0, 38)
        Me.LimitedArea.Name = "LimitedArea"
        Me.LimitedArea.Size = New System.Drawing.Size(107, 38)
        Me.LimitedArea.StyleController = Me.LayoutControl1
        Me.LimitedArea.TabIndex = 14
        Me.LimitedArea.Text = "FIXED AREA"
        Me.LimitedArea.ToolTip = "If selected, the upper latitude is calculated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to have the selected area."
        '
        'LabelRAANGSO
        '
        Me.LabelRAANGSO.Appearance.BackColor = System.Drawing.Color.Teal
        Me.LabelRAANGSO.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelRAANGSO.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelRAANGSO.Appearance.Options.UseBackColor = True
        Me.LabelRAANGSO.Appearance.Options.UseFont = True
        Me.LabelRAANGSO.Appearance.Options.UseForeColor = True
        Me.LabelRAANGSO.Appearance.Options.UseTextOptions = True
        Me.LabelRAANGSO.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelRAANGSO.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelRAANGSO.Location = New System.Drawing.Point(263, 6)
        Me.LabelRAANGSO.MaximumSize = New System.Drawing.Size(216, 16)
        Me.LabelRAANGSO.MinimumSize = New System.Drawing.Size(216, 13)
        Me.LabelRAANGSO.Name = "LabelRAANGSO"
        Me.LabelRAANGSO.Size = New System.Drawing.Size(216, 16)
        Me.LabelRAANGSO.StyleController = Me.LayoutControl1
        Me.LabelRAANGSO.TabIndex = 30
        Me.LabelRAANGSO.Text = "Sout-East from a Point"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Teal
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl2.Location = New System.Drawing.Point(6, 6)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(216, 16)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(216, 13)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(216, 16)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 30
        Me.LabelControl2.Text = "Set Longitude-Latitude Range"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Root})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(485, 214)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'Root
        '
        Me.Root.CustomizationFormText = "Root"
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.LayoutControlItem3, Me.LayoutControlGroup2, Me.LayoutControlGroup3})
        Me.Root.Location = New System.Drawing.Point(0, 0)
        Me.Root.Name = "item0"
        Me.Root.OptionsItemText.TextToControlDistance = 5
        Me.Root.Size = New System.Drawing.Size(485, 214)
        Me.Root.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.Root.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(226, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(31, 186)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CloseButton
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 186)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(483, 26)
        Me.LayoutControlItem3.Text = "LayoutControlItem2"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILC6, Me.LCILongitude1, Me.LCILatitude1, Me.LCIDistanceSouth, Me.LCIDistanceEast, Me.EmptySpaceItem3, Me.LayoutControlItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(257, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(226, 186)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LCILC6
        '
        Me.LCILC6.Control = Me.LabelRAANGSO
        Me.LCILC6.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC6.Location = New System.Drawing.Point(0, 0)
        Me.LCILC6.MaxSize = New System.Drawing.Size(0, 22)
        Me.LCILC6.MinSize = New System.Drawing.Size(220, 22)
        Me.LCILC6.Name = "LCILC6"
        Me.LCILC6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCILC6.Size = New System.Drawing.Size(220, 22)
        Me.LCILC6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILC6.Text = "LCIInterferenceLabel"
        Me.LCILC6.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC6.TextVisible = False
        '
        'LCILongitude1
        '
        Me.LCILongitude1.Control = Me.Longitude1
        Me.LCILongitude1.CustomizationFormText = "Nadir Tilt Angle [deg]"
        Me.LCILongitude1.Location = New System.Drawing.Point(0, 22)
        Me.LCILongitude1.Name = "LCILongitude1"
        Me.LCILongitude1.Size = New System.Drawing.Size(110, 48)
        Me.LCILongitude1.Text = "Longitude [deg]"
        Me.LCILongitude1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCILongitude1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILongitude1.TextSize = New System.Drawing.Size(76, 13)
        Me.LCILongitude1.TextToControlDistance = 5
        '
        'LCILatitude1
        '
        Me.LCILatitude1.Control = Me.Latitude1
        Me.LCILatitude1.Location = New System.Drawing.Point(110, 22)
        Me.LCILatitude1.Name = "LCILatitude1"
        Me.LCILatitude1.Size = New System.Drawing.Size(110, 48)
        Me.LCILatitude1.Text = "Latitude [deg]"
        Me.LCILatitude1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCILatitude1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILatitude1.TextSize = New System.Drawing.Size(68, 13)
        Me.LCILatitude1.TextToControlDistance = 5
        '
        'LCIDistanceSouth
        '
        Me.LCIDistanceSouth.Control = Me.South
        Me.LCIDistanceSouth.CustomizationFormText = "Nadir Tilt Angle [deg]"
        Me.LCIDistanceSouth.Location = New System.Drawing.Point(0, 70)
        Me.LCIDistanceSouth.Name = "LCIDistanceSouth"
        Me.LCIDistanceSouth.Size = New System.Drawing.Size(110, 48)
        Me.LCIDistanceSouth.Text = "Towards South [km]"
        Me.LCIDistanceSouth.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIDistanceSouth.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDistanceSouth.TextSize = New System.Drawing.Size(96, 13)
        Me.LCIDistanceSouth.TextToControlDistance = 5
        '
        'LCIDistanceEast
        '
        Me.LCIDistanceEast.Control = Me.East
        Me.LCIDistanceEast.CustomizationFormText = "Nadir Tilt Angle [deg]"
        Me.LCIDistanceEast.Location = New System.Drawing.Point(110, 70)
        Me.LCIDistanceEast.Name = "LCIDistanceEast"
        Me.LCIDistanceEast.Size = New System.Drawing.Size(110, 48)
        Me.LCIDistanceEast.Text = "Towards East [km]"
        Me.LCIDistanceEast.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIDistanceEast.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDistanceEast.TextSize = New System.Drawing.Size(89, 13)
        Me.LCIDistanceEast.TextToControlDistance = 5
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 118)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(220, 14)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.Compute
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 132)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(220, 48)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup3.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILC1, Me.LayoutControlItem1, Me.LCILongitudeEnd, Me.LCILongitudeStart, Me.LayoutControlItem2, Me.LCILatitudeEnd, Me.LCILatitudeStart, Me.EmptySpaceItem2, Me.LCINadirTiltAngle, Me.LCILimitation})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(226, 186)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LCILC1
        '
        Me.LCILC1.Control = Me.LabelControl2
        Me.LCILC1.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC1.Location = New System.Drawing.Point(0, 0)
        Me.LCILC1.MaxSize = New System.Drawing.Size(0, 22)
        Me.LCILC1.MinSize = New System.Drawing.Size(220, 22)
        Me.LCILC1.Name = "LCILC1"
        Me.LCILC1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCILC1.Size = New System.Drawing.Size(220, 22)
        Me.LCILC1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILC1.Text = "LCIInterferenceLabel"
        Me.LCILC1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(220, 23)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCILongitudeEnd
        '
        Me.LCILongitudeEnd.Control = Me.LongitudeEnd
        Me.LCILongitudeEnd.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitudeEnd.ImageOptions.ImageToTextDistance = 2
        Me.LCILongitudeEnd.Location = New System.Drawing.Point(110, 45)
        Me.LCILongitudeEnd.Name = "LCILongitudeEnd"
        Me.LCILongitudeEnd.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCILongitudeEnd.Size = New System.Drawing.Size(110, 25)
        Me.LCILongitudeEnd.Text = "End"
        Me.LCILongitudeEnd.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILongitudeEnd.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILongitudeEnd.TextVisible = False
        '
        'LCILongitudeStart
        '
        Me.LCILongitudeStart.Control = Me.LongitudeStart
        Me.LCILongitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCILongitudeStart.Location = New System.Drawing.Point(0, 45)
        Me.LCILongitudeStart.Name = "LCILongitudeStart"
        Me.LCILongitudeStart.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCILongitudeStart.Size = New System.Drawing.Size(110, 25)
        Me.LCILongitudeStart.Text = "Start"
        Me.LCILongitudeStart.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILongitudeStart.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILongitudeStart.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl3
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 70)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(220, 23)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCILatitudeEnd
        '
        Me.LCILatitudeEnd.Control = Me.LatitudeEnd
        Me.LCILatitudeEnd.CustomizationFormText = "Longitude [deg]"
        Me.LCILatitudeEnd.ImageOptions.ImageToTextDistance = 2
        Me.LCILatitudeEnd.Location = New System.Drawing.Point(110, 93)
        Me.LCILatitudeEnd.Name = "LCILatitudeEnd"
        Me.LCILatitudeEnd.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCILatitudeEnd.Size = New System.Drawing.Size(110, 25)
        Me.LCILatitudeEnd.Text = "End"
        Me.LCILatitudeEnd.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILatitudeEnd.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILatitudeEnd.TextVisible = False
        '
        'LCILatitudeStart
        '
        Me.LCILatitudeStart.Control = Me.LatitudeStart
        Me.LCILatitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCILatitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCILatitudeStart.Location = New System.Drawing.Point(0, 93)
        Me.LCILatitudeStart.Name = "LCILatitudeStart"
        Me.LCILatitudeStart.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCILatitudeStart.Size = New System.Drawing.Size(110, 25)
        Me.LCILatitudeStart.Text = "Start"
        Me.LCILatitudeStart.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILatitudeStart.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILatitudeStart.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 118)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(220, 14)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCINadirTiltAngle
        '
        Me.LCINadirTiltAngle.Control = Me.SurfaceArea
        Me.LCINadirTiltAngle.Location = New System.Drawing.Point(0, 132)
        Me.LCINadirTiltAngle.Name = "LCINadirTiltAngle"
        Me.LCINadirTiltAngle.Size = New System.Drawing.Size(103, 48)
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
        Me.LCILimitation.Location = New System.Drawing.Point(103, 132)
        Me.LCILimitation.Name = "LCILimitation"
        Me.LCILimitation.Size = New System.Drawing.Size(117, 48)
        Me.LCILimitation.Text = "LCIButterworth"
        Me.LCILimitation.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILimitation.TextVisible = False
        '
        'SurfaceAreaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 214)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "SurfaceAreaForm"
        Me.Text = "Earth Surface Tool"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LongitudeStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongitudeEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LatitudeStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LatitudeEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurfaceArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Longitude1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Latitude1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.South.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.East.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitude1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitude1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDistanceSouth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDistanceEast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINadirTiltAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILimitation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LongitudeStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LongitudeEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LatitudeStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LatitudeEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SurfaceArea As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCILongitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILatitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILatitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCINadirTiltAngle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Longitude1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCILongitude1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Latitude1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCILatitude1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents South As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIDistanceSouth As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents East As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIDistanceEast As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Compute As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LimitedArea As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCILimitation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelRAANGSO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCILC6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCILC1 As DevExpress.XtraLayout.LayoutControlItem
End Class
