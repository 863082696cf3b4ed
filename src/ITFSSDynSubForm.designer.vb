<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ITFSSDynSubForm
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
        Me.ID = New DevExpress.XtraEditors.TextEdit()
        Me.LongitudeStart = New DevExpress.XtraEditors.TextEdit()
        Me.LongitudeEnd = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LatitudeStart = New DevExpress.XtraEditors.TextEdit()
        Me.ElevationStart = New DevExpress.XtraEditors.TextEdit()
        Me.LatitudeEnd = New DevExpress.XtraEditors.TextEdit()
        Me.ElevationEnd = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.AzimuthStart = New DevExpress.XtraEditors.TextEdit()
        Me.AzimuthEnd = New DevExpress.XtraEditors.TextEdit()
        Me.NumberStations = New DevExpress.XtraEditors.TextEdit()
        Me.MeanAltitude = New DevExpress.XtraEditors.TextEdit()
        Me.SurfaceArea = New DevExpress.XtraEditors.TextEdit()
        Me.LimitedArea = New DevExpress.XtraEditors.CheckButton()
        Me.LCGMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGDynamics = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILongitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAltitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAltitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIAltitudeStart1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAltitudeStart2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitudeStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitudeEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILimitation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINadirTiltAngle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIINumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMalt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongitudeStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongitudeEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LatitudeStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElevationStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LatitudeEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElevationEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AzimuthStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AzimuthEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberStations.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeanAltitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurfaceArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltitudeStart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltitudeStart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitudeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitudeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILimitation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINadirTiltAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIINumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMalt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ID)
        Me.LayoutControl1.Controls.Add(Me.LongitudeStart)
        Me.LayoutControl1.Controls.Add(Me.LongitudeEnd)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.LatitudeStart)
        Me.LayoutControl1.Controls.Add(Me.ElevationStart)
        Me.LayoutControl1.Controls.Add(Me.LatitudeEnd)
        Me.LayoutControl1.Controls.Add(Me.ElevationEnd)
        Me.LayoutControl1.Controls.Add(Me.LabelControl4)
        Me.LayoutControl1.Controls.Add(Me.AzimuthStart)
        Me.LayoutControl1.Controls.Add(Me.AzimuthEnd)
        Me.LayoutControl1.Controls.Add(Me.NumberStations)
        Me.LayoutControl1.Controls.Add(Me.MeanAltitude)
        Me.LayoutControl1.Controls.Add(Me.SurfaceArea)
        Me.LayoutControl1.Controls.Add(Me.LimitedArea)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LCGMain
        Me.LayoutControl1.Size = New System.Drawing.Size(490, 190)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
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
        Me.ID.Size = New System.Drawing.Size(219, 20)
        Me.ID.StyleController = Me.LayoutControl1
        Me.ID.TabIndex = 15
        '
        'LongitudeStart
        '
        Me.LongitudeStart.Location = New System.Drawing.Point(152, 114)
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
        Me.LongitudeStart.Size = New System.Drawing.Size(75, 20)
        Me.LongitudeStart.StyleController = Me.LayoutControl1
        Me.LongitudeStart.TabIndex = 16
        '
        'LongitudeEnd
        '
        Me.LongitudeEnd.Location = New System.Drawing.Point(237, 114)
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
        Me.LongitudeEnd.Size = New System.Drawing.Size(75, 20)
        Me.LongitudeEnd.StyleController = Me.LayoutControl1
        Me.LongitudeEnd.TabIndex = 16
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(152, 96)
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
        Me.LabelControl2.Location = New System.Drawing.Point(152, 144)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(160, 13)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "Latitude Range [deg]"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Location = New System.Drawing.Point(322, 96)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(160, 13)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 19
        Me.LabelControl3.Text = "Elevation Range [deg]"
        '
        'LatitudeStart
        '
        Me.LatitudeStart.Location = New System.Drawing.Point(152, 162)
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
        Me.LatitudeStart.Size = New System.Drawing.Size(75, 20)
        Me.LatitudeStart.StyleController = Me.LayoutControl1
        Me.LatitudeStart.TabIndex = 16
        '
        'ElevationStart
        '
        Me.ElevationStart.Location = New System.Drawing.Point(322, 114)
        Me.ElevationStart.Name = "ElevationStart"
        Me.ElevationStart.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ElevationStart.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.ElevationStart.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ElevationStart.Properties.Appearance.Options.UseBackColor = True
        Me.ElevationStart.Properties.Appearance.Options.UseBorderColor = True
        Me.ElevationStart.Properties.Appearance.Options.UseTextOptions = True
        Me.ElevationStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ElevationStart.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ElevationStart.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ElevationStart.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ElevationStart.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ElevationStart.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ElevationStart.Size = New System.Drawing.Size(75, 20)
        Me.ElevationStart.StyleController = Me.LayoutControl1
        Me.ElevationStart.TabIndex = 16
        '
        'LatitudeEnd
        '
        Me.LatitudeEnd.Location = New System.Drawing.Point(237, 162)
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
        Me.LatitudeEnd.Size = New System.Drawing.Size(75, 20)
        Me.LatitudeEnd.StyleController = Me.LayoutControl1
        Me.LatitudeEnd.TabIndex = 16
        '
        'ElevationEnd
        '
        Me.ElevationEnd.Location = New System.Drawing.Point(407, 114)
        Me.ElevationEnd.Name = "ElevationEnd"
        Me.ElevationEnd.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ElevationEnd.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.ElevationEnd.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ElevationEnd.Properties.Appearance.Options.UseBackColor = True
        Me.ElevationEnd.Properties.Appearance.Options.UseBorderColor = True
        Me.ElevationEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.ElevationEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ElevationEnd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ElevationEnd.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ElevationEnd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ElevationEnd.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ElevationEnd.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ElevationEnd.Size = New System.Drawing.Size(75, 20)
        Me.ElevationEnd.StyleController = Me.LayoutControl1
        Me.ElevationEnd.TabIndex = 16
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.Location = New System.Drawing.Point(322, 144)
        Me.LabelControl4.MaximumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl4.MinimumSize = New System.Drawing.Size(160, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(160, 13)
        Me.LabelControl4.StyleController = Me.LayoutControl1
        Me.LabelControl4.TabIndex = 19
        Me.LabelControl4.Text = "Azimuth Range [deg]"
        '
        'AzimuthStart
        '
        Me.AzimuthStart.Location = New System.Drawing.Point(322, 162)
        Me.AzimuthStart.Name = "AzimuthStart"
        Me.AzimuthStart.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.AzimuthStart.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.AzimuthStart.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AzimuthStart.Properties.Appearance.Options.UseBackColor = True
        Me.AzimuthStart.Properties.Appearance.Options.UseBorderColor = True
        Me.AzimuthStart.Properties.Appearance.Options.UseTextOptions = True
        Me.AzimuthStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AzimuthStart.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AzimuthStart.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.AzimuthStart.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.AzimuthStart.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.AzimuthStart.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AzimuthStart.Size = New System.Drawing.Size(75, 20)
        Me.AzimuthStart.StyleController = Me.LayoutControl1
        Me.AzimuthStart.TabIndex = 16
        '
        'AzimuthEnd
        '
        Me.AzimuthEnd.Location = New System.Drawing.Point(407, 162)
        Me.AzimuthEnd.Name = "AzimuthEnd"
        Me.AzimuthEnd.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.AzimuthEnd.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.AzimuthEnd.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AzimuthEnd.Properties.Appearance.Options.UseBackColor = True
        Me.AzimuthEnd.Properties.Appearance.Options.UseBorderColor = True
        Me.AzimuthEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.AzimuthEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AzimuthEnd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AzimuthEnd.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.AzimuthEnd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.AzimuthEnd.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.AzimuthEnd.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AzimuthEnd.Size = New System.Drawing.Size(75, 20)
        Me.AzimuthEnd.StyleController = Me.LayoutControl1
        Me.AzimuthEnd.TabIndex = 16
        '
        'NumberStations
        '
        Me.NumberStations.Location = New System.Drawing.Point(286, 40)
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
        Me.NumberStations.Size = New System.Drawing.Size(93, 20)
        Me.NumberStations.StyleController = Me.LayoutControl1
        Me.NumberStations.TabIndex = 15
        '
        'MeanAltitude
        '
        Me.MeanAltitude.Location = New System.Drawing.Point(389, 40)
        Me.MeanAltitude.Name = "MeanAltitude"
        Me.MeanAltitude.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MeanAltitude.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.MeanAltitude.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MeanAltitude.Properties.Appearance.Options.UseBackColor = True
        Me.MeanAltitude.Properties.Appearance.Options.UseBorderColor = True
        Me.MeanAltitude.Properties.Appearance.Options.UseTextOptions = True
        Me.MeanAltitude.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MeanAltitude.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MeanAltitude.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.MeanAltitude.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MeanAltitude.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.MeanAltitude.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MeanAltitude.Size = New System.Drawing.Size(93, 20)
        Me.MeanAltitude.StyleController = Me.LayoutControl1
        Me.MeanAltitude.TabIndex = 15
        '
        'SurfaceArea
        '
        Me.SurfaceArea.EditValue = ""
        Me.SurfaceArea.Location = New System.Drawing.Point(8, 162)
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
        Me.SurfaceArea.Size = New System.Drawing.Size(123, 20)
        Me.SurfaceArea.StyleController = Me.LayoutControl1
        Me.SurfaceArea.TabIndex = 7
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
        Me.LimitedArea.Location = New System.Drawing.Point(5, 93)
        Me.LimitedArea.MaximumSize = New System.Drawing.Size(0, 44)
        Me.LimitedArea.MinimumSize = New System.Drawing.Size(0, 44)
        Me.LimitedArea.Name = "LimitedArea"
        Me.LimitedArea.Size = New System.Drawing.Size(129, 44)
        Me.LimitedArea.StyleController = Me.LayoutControl1
        Me.LimitedArea.TabIndex = 14
        Me.LimitedArea.Text = "Limitation..."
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
        Me.LCGMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGDynamics})
        Me.LCGMain.Name = "Root"
        Me.LCGMain.OptionsItemText.TextToControlDistance = 2
        Me.LCGMain.Size = New System.Drawing.Size(490, 190)
        Me.LCGMain.TextVisible = False
        '
        'LCGDynamics
        '
        Me.LCGDynamics.CustomizationFormText = "Dynamics Settings"
        Me.LCGDynamics.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup1, Me.LayoutControlGroup2, Me.LayoutControlGroup3, Me.LCIID, Me.EmptySpaceItem1, Me.LCIINumber, Me.LCIMalt, Me.EmptySpaceItem2})
        Me.LCGDynamics.Location = New System.Drawing.Point(0, 0)
        Me.LCGDynamics.Name = "LCGDynamics"
        Me.LCGDynamics.OptionsItemText.TextToControlDistance = 2
        Me.LCGDynamics.Size = New System.Drawing.Size(490, 190)
        Me.LCGDynamics.Text = "Fixed Service Stations Locations"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILongitudeStart, Me.LCILongitudeEnd, Me.LayoutControlItem1, Me.LayoutControlItem3, Me.LCIAltitudeStart, Me.LCIAltitudeEnd})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(144, 71)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(340, 48)
        '
        'LCILongitudeStart
        '
        Me.LCILongitudeStart.Control = Me.LongitudeStart
        Me.LCILongitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCILongitudeStart.Location = New System.Drawing.Point(0, 23)
        Me.LCILongitudeStart.Name = "LCILongitudeStart"
        Me.LCILongitudeStart.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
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
        Me.LCILongitudeEnd.Location = New System.Drawing.Point(85, 23)
        Me.LCILongitudeEnd.Name = "LCILongitudeEnd"
        Me.LCILongitudeEnd.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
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
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(170, 23)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl3
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(170, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(170, 23)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCIAltitudeStart
        '
        Me.LCIAltitudeStart.Control = Me.ElevationStart
        Me.LCIAltitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCIAltitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCIAltitudeStart.Location = New System.Drawing.Point(170, 23)
        Me.LCIAltitudeStart.Name = "LCIAltitudeStart"
        Me.LCIAltitudeStart.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCIAltitudeStart.Size = New System.Drawing.Size(85, 25)
        Me.LCIAltitudeStart.Text = "Start"
        Me.LCIAltitudeStart.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAltitudeStart.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAltitudeStart.TextVisible = False
        '
        'LCIAltitudeEnd
        '
        Me.LCIAltitudeEnd.Control = Me.ElevationEnd
        Me.LCIAltitudeEnd.CustomizationFormText = "Longitude [deg]"
        Me.LCIAltitudeEnd.ImageOptions.ImageToTextDistance = 2
        Me.LCIAltitudeEnd.Location = New System.Drawing.Point(255, 23)
        Me.LCIAltitudeEnd.Name = "LCIAltitudeEnd"
        Me.LCIAltitudeEnd.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCIAltitudeEnd.Size = New System.Drawing.Size(85, 25)
        Me.LCIAltitudeEnd.Text = "End"
        Me.LCIAltitudeEnd.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAltitudeEnd.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAltitudeEnd.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIAltitudeStart1, Me.LCIAltitudeStart2, Me.LayoutControlItem4, Me.LayoutControlItem2, Me.LCILatitudeStart, Me.LCILatitudeEnd})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(144, 119)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(340, 48)
        '
        'LCIAltitudeStart1
        '
        Me.LCIAltitudeStart1.Control = Me.AzimuthStart
        Me.LCIAltitudeStart1.CustomizationFormText = "Longitude [deg]"
        Me.LCIAltitudeStart1.ImageOptions.ImageToTextDistance = 2
        Me.LCIAltitudeStart1.Location = New System.Drawing.Point(170, 23)
        Me.LCIAltitudeStart1.Name = "LCIAltitudeStart1"
        Me.LCIAltitudeStart1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCIAltitudeStart1.Size = New System.Drawing.Size(85, 25)
        Me.LCIAltitudeStart1.Text = "Start"
        Me.LCIAltitudeStart1.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAltitudeStart1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAltitudeStart1.TextVisible = False
        '
        'LCIAltitudeStart2
        '
        Me.LCIAltitudeStart2.Control = Me.AzimuthEnd
        Me.LCIAltitudeStart2.CustomizationFormText = "Longitude [deg]"
        Me.LCIAltitudeStart2.ImageOptions.ImageToTextDistance = 2
        Me.LCIAltitudeStart2.Location = New System.Drawing.Point(255, 23)
        Me.LCIAltitudeStart2.Name = "LCIAltitudeStart2"
        Me.LCIAltitudeStart2.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCIAltitudeStart2.Size = New System.Drawing.Size(85, 25)
        Me.LCIAltitudeStart2.Text = "Start"
        Me.LCIAltitudeStart2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAltitudeStart2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAltitudeStart2.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl4
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(170, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(170, 23)
        Me.LayoutControlItem4.Text = "LayoutControlItem1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl2
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(170, 23)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCILatitudeStart
        '
        Me.LCILatitudeStart.Control = Me.LatitudeStart
        Me.LCILatitudeStart.CustomizationFormText = "Longitude [deg]"
        Me.LCILatitudeStart.ImageOptions.ImageToTextDistance = 2
        Me.LCILatitudeStart.Location = New System.Drawing.Point(0, 23)
        Me.LCILatitudeStart.Name = "LCILatitudeStart"
        Me.LCILatitudeStart.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCILatitudeStart.Size = New System.Drawing.Size(85, 25)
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
        Me.LCILatitudeEnd.Location = New System.Drawing.Point(85, 23)
        Me.LCILatitudeEnd.Name = "LCILatitudeEnd"
        Me.LCILatitudeEnd.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 0, 5)
        Me.LCILatitudeEnd.Size = New System.Drawing.Size(85, 25)
        Me.LCILatitudeEnd.Text = "End"
        Me.LCILatitudeEnd.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILatitudeEnd.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILatitudeEnd.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILimitation, Me.LCINadirTiltAngle, Me.EmptySpaceItem3})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 71)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(144, 96)
        '
        'LCILimitation
        '
        Me.LCILimitation.Control = Me.LimitedArea
        Me.LCILimitation.CustomizationFormText = "LCIButterworth"
        Me.LCILimitation.Location = New System.Drawing.Point(0, 0)
        Me.LCILimitation.Name = "LCILimitation"
        Me.LCILimitation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILimitation.Size = New System.Drawing.Size(133, 48)
        Me.LCILimitation.Text = "LCIButterworth"
        Me.LCILimitation.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILimitation.TextVisible = False
        '
        'LCINadirTiltAngle
        '
        Me.LCINadirTiltAngle.Control = Me.SurfaceArea
        Me.LCINadirTiltAngle.CustomizationFormText = "Nadir Tilt Angle [deg]"
        Me.LCINadirTiltAngle.Location = New System.Drawing.Point(0, 48)
        Me.LCINadirTiltAngle.Name = "LCINadirTiltAngle"
        Me.LCINadirTiltAngle.Size = New System.Drawing.Size(133, 48)
        Me.LCINadirTiltAngle.Text = "Surface Area [km2]"
        Me.LCINadirTiltAngle.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCINadirTiltAngle.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCINadirTiltAngle.TextSize = New System.Drawing.Size(93, 13)
        Me.LCINadirTiltAngle.TextToControlDistance = 5
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(133, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(11, 96)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIID
        '
        Me.LCIID.Control = Me.ID
        Me.LCIID.CustomizationFormText = "Earth Station Identifier"
        Me.LCIID.Location = New System.Drawing.Point(0, 0)
        Me.LCIID.MaxSize = New System.Drawing.Size(229, 45)
        Me.LCIID.MinSize = New System.Drawing.Size(229, 45)
        Me.LCIID.Name = "LCIID"
        Me.LCIID.Size = New System.Drawing.Size(229, 45)
        Me.LCIID.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIID.Text = "Fixed Service ID"
        Me.LCIID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIID.TextSize = New System.Drawing.Size(92, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 45)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(484, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIINumber
        '
        Me.LCIINumber.Control = Me.NumberStations
        Me.LCIINumber.CustomizationFormText = "Earth Station Identifier"
        Me.LCIINumber.Location = New System.Drawing.Point(278, 0)
        Me.LCIINumber.Name = "LCIINumber"
        Me.LCIINumber.Size = New System.Drawing.Size(103, 45)
        Me.LCIINumber.Text = "Number of Stations"
        Me.LCIINumber.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIINumber.TextSize = New System.Drawing.Size(92, 13)
        '
        'LCIMalt
        '
        Me.LCIMalt.Control = Me.MeanAltitude
        Me.LCIMalt.CustomizationFormText = "Earth Station Identifier"
        Me.LCIMalt.Location = New System.Drawing.Point(381, 0)
        Me.LCIMalt.Name = "LCIMalt"
        Me.LCIMalt.Size = New System.Drawing.Size(103, 45)
        Me.LCIMalt.Text = "Mean Altitude [km]"
        Me.LCIMalt.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMalt.TextSize = New System.Drawing.Size(92, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(229, 0)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(49, 45)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(49, 45)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(49, 45)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'ITFSSDynSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 190)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ITFSSDynSubForm"
        Me.Text = "ITFSSDynSubForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongitudeStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongitudeEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LatitudeStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElevationStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LatitudeEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElevationEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AzimuthStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AzimuthEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberStations.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeanAltitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurfaceArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltitudeStart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltitudeStart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitudeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitudeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILimitation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINadirTiltAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIINumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMalt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCGMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LongitudeStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LongitudeEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LatitudeStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ElevationStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LatitudeEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ElevationEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGDynamics As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILatitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAltitudeStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILatitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAltitudeEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AzimuthStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AzimuthEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIAltitudeStart1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAltitudeStart2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NumberStations As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MeanAltitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIINumber As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMalt As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SurfaceArea As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LimitedArea As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCINadirTiltAngle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILimitation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
