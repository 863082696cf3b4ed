<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GSOUtilities
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'È possibile modificarla in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GSOUtilities))
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.EpochDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelRAANGSO = New DevExpress.XtraEditors.LabelControl()
        Me.RAAN = New DevExpress.XtraEditors.TextEdit()
        Me.EpochTime = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ElevationGEO = New DevExpress.XtraEditors.TextEdit()
        Me.LatitudeLocation = New DevExpress.XtraEditors.TextEdit()
        Me.LongitudeGEO = New DevExpress.XtraEditors.TextEdit()
        Me.RangeGEO = New DevExpress.XtraEditors.TextEdit()
        Me.LongitudeLocation = New DevExpress.XtraEditors.TextEdit()
        Me.AzimuthGEO = New DevExpress.XtraEditors.TextEdit()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ComputeGSORAAN = New DevExpress.XtraEditors.SimpleButton()
        Me.DateFromVictim = New DevExpress.XtraEditors.SimpleButton()
        Me.EpochDateSSO = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.RAANSSO = New DevExpress.XtraEditors.TextEdit()
        Me.EpochTimeSSO = New DevExpress.XtraEditors.TextEdit()
        Me.ComputeSSORAAN = New DevExpress.XtraEditors.SimpleButton()
        Me.MLTAN = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGGSORAAN = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIEpochDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILC6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRAAN = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIClose1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGElevAzimuth = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILC1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAlevationGEO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitudeLocation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitudeGEO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRangeGEO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitudeLocation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAzimuthGeo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIClose2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGSSORAAN = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIEpochDateSSO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILC2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRAAN1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochTimeSSO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIMLTAN = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RAAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElevationGEO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LatitudeLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongitudeGEO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RangeGEO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongitudeLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AzimuthGEO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDateSSO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDateSSO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RAANSSO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochTimeSSO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MLTAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGGSORAAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRAAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGElevAzimuth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAlevationGEO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitudeLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeGEO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRangeGEO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitudeLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAzimuthGeo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGSSORAAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochDateSSO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRAAN1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochTimeSSO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMLTAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Appearance.Control.Options.UseTextOptions = True
        Me.LayoutControl1.Appearance.Control.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControl1.Controls.Add(Me.EpochDate)
        Me.LayoutControl1.Controls.Add(Me.LabelRAANGSO)
        Me.LayoutControl1.Controls.Add(Me.RAAN)
        Me.LayoutControl1.Controls.Add(Me.EpochTime)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.ElevationGEO)
        Me.LayoutControl1.Controls.Add(Me.LatitudeLocation)
        Me.LayoutControl1.Controls.Add(Me.LongitudeGEO)
        Me.LayoutControl1.Controls.Add(Me.RangeGEO)
        Me.LayoutControl1.Controls.Add(Me.LongitudeLocation)
        Me.LayoutControl1.Controls.Add(Me.AzimuthGEO)
        Me.LayoutControl1.Controls.Add(Me.CloseButton)
        Me.LayoutControl1.Controls.Add(Me.ComputeGSORAAN)
        Me.LayoutControl1.Controls.Add(Me.DateFromVictim)
        Me.LayoutControl1.Controls.Add(Me.EpochDateSSO)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.RAANSSO)
        Me.LayoutControl1.Controls.Add(Me.EpochTimeSSO)
        Me.LayoutControl1.Controls.Add(Me.ComputeSSORAAN)
        Me.LayoutControl1.Controls.Add(Me.MLTAN)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(623, 395)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'EpochDate
        '
        Me.EpochDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EpochDate.EditValue = Nothing
        Me.EpochDate.Location = New System.Drawing.Point(5, 42)
        Me.EpochDate.Name = "EpochDate"
        Me.EpochDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.Appearance.Options.UseBackColor = True
        Me.EpochDate.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochDate.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochDate.Properties.AppearanceCalendar.Button.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.AppearanceCalendar.Button.Options.UseBackColor = True
        Me.EpochDate.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.EpochDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject17.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject17.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject17.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject17.Options.UseBackColor = True
        SerializableAppearanceObject17.Options.UseBorderColor = True
        SerializableAppearanceObject17.Options.UseForeColor = True
        Me.EpochDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.EpochDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EpochDate.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.EpochDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Size = New System.Drawing.Size(146, 20)
        Me.EpochDate.StyleController = Me.LayoutControl1
        Me.EpochDate.TabIndex = 32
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
        Me.LabelRAANGSO.Location = New System.Drawing.Point(5, 5)
        Me.LabelRAANGSO.MaximumSize = New System.Drawing.Size(0, 16)
        Me.LabelRAANGSO.MinimumSize = New System.Drawing.Size(220, 13)
        Me.LabelRAANGSO.Name = "LabelRAANGSO"
        Me.LabelRAANGSO.Size = New System.Drawing.Size(296, 16)
        Me.LabelRAANGSO.StyleController = Me.LayoutControl1
        Me.LabelRAANGSO.TabIndex = 30
        Me.LabelRAANGSO.Text = "RAAN CALCULATION FOR GSO ORBITS"
        '
        'RAAN
        '
        Me.RAAN.EditValue = ""
        Me.RAAN.Enabled = False
        Me.RAAN.Location = New System.Drawing.Point(76, 121)
        Me.RAAN.Name = "RAAN"
        Me.RAAN.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RAAN.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RAAN.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.RAAN.Properties.Appearance.Options.UseBackColor = True
        Me.RAAN.Properties.Appearance.Options.UseBorderColor = True
        Me.RAAN.Properties.Appearance.Options.UseForeColor = True
        Me.RAAN.Properties.Appearance.Options.UseTextOptions = True
        Me.RAAN.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RAAN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RAAN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.RAAN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RAAN.Size = New System.Drawing.Size(150, 20)
        Me.RAAN.StyleController = Me.LayoutControl1
        Me.RAAN.TabIndex = 7
        '
        'EpochTime
        '
        Me.EpochTime.Location = New System.Drawing.Point(155, 42)
        Me.EpochTime.Name = "EpochTime"
        Me.EpochTime.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochTime.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochTime.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.EpochTime.Properties.Appearance.Options.UseBackColor = True
        Me.EpochTime.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochTime.Properties.Appearance.Options.UseForeColor = True
        Me.EpochTime.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochTime.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EpochTime.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochTime.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EpochTime.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.EpochTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.EpochTime.Size = New System.Drawing.Size(146, 20)
        Me.EpochTime.StyleController = Me.LayoutControl1
        Me.EpochTime.TabIndex = 29
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Teal
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl1.Location = New System.Drawing.Point(5, 161)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(0, 28)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(220, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(296, 28)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 30
        Me.LabelControl1.Text = "ELEVATION AND AZIMUTH " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FOR GEOSTATIONARY SATELLITE"
        '
        'ElevationGEO
        '
        Me.ElevationGEO.EditValue = ""
        Me.ElevationGEO.Enabled = False
        Me.ElevationGEO.Location = New System.Drawing.Point(5, 305)
        Me.ElevationGEO.Name = "ElevationGEO"
        Me.ElevationGEO.Properties.AllowFocused = False
        Me.ElevationGEO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ElevationGEO.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ElevationGEO.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.ElevationGEO.Properties.Appearance.Options.UseBackColor = True
        Me.ElevationGEO.Properties.Appearance.Options.UseBorderColor = True
        Me.ElevationGEO.Properties.Appearance.Options.UseForeColor = True
        Me.ElevationGEO.Properties.Appearance.Options.UseTextOptions = True
        Me.ElevationGEO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ElevationGEO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ElevationGEO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ElevationGEO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ElevationGEO.Properties.ReadOnly = True
        Me.ElevationGEO.Size = New System.Drawing.Size(146, 20)
        Me.ElevationGEO.StyleController = Me.LayoutControl1
        Me.ElevationGEO.TabIndex = 7
        '
        'LatitudeLocation
        '
        Me.LatitudeLocation.EditValue = ""
        Me.LatitudeLocation.Location = New System.Drawing.Point(5, 210)
        Me.LatitudeLocation.Name = "LatitudeLocation"
        Me.LatitudeLocation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LatitudeLocation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LatitudeLocation.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LatitudeLocation.Properties.Appearance.Options.UseBackColor = True
        Me.LatitudeLocation.Properties.Appearance.Options.UseBorderColor = True
        Me.LatitudeLocation.Properties.Appearance.Options.UseForeColor = True
        Me.LatitudeLocation.Properties.Appearance.Options.UseTextOptions = True
        Me.LatitudeLocation.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LatitudeLocation.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LatitudeLocation.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LatitudeLocation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LatitudeLocation.Size = New System.Drawing.Size(146, 20)
        Me.LatitudeLocation.StyleController = Me.LayoutControl1
        Me.LatitudeLocation.TabIndex = 7
        '
        'LongitudeGEO
        '
        Me.LongitudeGEO.EditValue = ""
        Me.LongitudeGEO.Location = New System.Drawing.Point(5, 249)
        Me.LongitudeGEO.Name = "LongitudeGEO"
        Me.LongitudeGEO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LongitudeGEO.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LongitudeGEO.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LongitudeGEO.Properties.Appearance.Options.UseBackColor = True
        Me.LongitudeGEO.Properties.Appearance.Options.UseBorderColor = True
        Me.LongitudeGEO.Properties.Appearance.Options.UseForeColor = True
        Me.LongitudeGEO.Properties.Appearance.Options.UseTextOptions = True
        Me.LongitudeGEO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LongitudeGEO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LongitudeGEO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LongitudeGEO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LongitudeGEO.Size = New System.Drawing.Size(146, 20)
        Me.LongitudeGEO.StyleController = Me.LayoutControl1
        Me.LongitudeGEO.TabIndex = 7
        '
        'RangeGEO
        '
        Me.RangeGEO.EditValue = ""
        Me.RangeGEO.Enabled = False
        Me.RangeGEO.Location = New System.Drawing.Point(5, 344)
        Me.RangeGEO.Name = "RangeGEO"
        Me.RangeGEO.Properties.AllowFocused = False
        Me.RangeGEO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RangeGEO.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RangeGEO.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.RangeGEO.Properties.Appearance.Options.UseBackColor = True
        Me.RangeGEO.Properties.Appearance.Options.UseBorderColor = True
        Me.RangeGEO.Properties.Appearance.Options.UseForeColor = True
        Me.RangeGEO.Properties.Appearance.Options.UseTextOptions = True
        Me.RangeGEO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RangeGEO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RangeGEO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.RangeGEO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RangeGEO.Properties.ReadOnly = True
        Me.RangeGEO.Size = New System.Drawing.Size(296, 20)
        Me.RangeGEO.StyleController = Me.LayoutControl1
        Me.RangeGEO.TabIndex = 7
        '
        'LongitudeLocation
        '
        Me.LongitudeLocation.EditValue = ""
        Me.LongitudeLocation.Location = New System.Drawing.Point(155, 210)
        Me.LongitudeLocation.Name = "LongitudeLocation"
        Me.LongitudeLocation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LongitudeLocation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LongitudeLocation.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LongitudeLocation.Properties.Appearance.Options.UseBackColor = True
        Me.LongitudeLocation.Properties.Appearance.Options.UseBorderColor = True
        Me.LongitudeLocation.Properties.Appearance.Options.UseForeColor = True
        Me.LongitudeLocation.Properties.Appearance.Options.UseTextOptions = True
        Me.LongitudeLocation.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LongitudeLocation.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LongitudeLocation.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LongitudeLocation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LongitudeLocation.Size = New System.Drawing.Size(146, 20)
        Me.LongitudeLocation.StyleController = Me.LayoutControl1
        Me.LongitudeLocation.TabIndex = 7
        '
        'AzimuthGEO
        '
        Me.AzimuthGEO.EditValue = ""
        Me.AzimuthGEO.Enabled = False
        Me.AzimuthGEO.Location = New System.Drawing.Point(155, 305)
        Me.AzimuthGEO.Name = "AzimuthGEO"
        Me.AzimuthGEO.Properties.AllowFocused = False
        Me.AzimuthGEO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.AzimuthGEO.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AzimuthGEO.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.AzimuthGEO.Properties.Appearance.Options.UseBackColor = True
        Me.AzimuthGEO.Properties.Appearance.Options.UseBorderColor = True
        Me.AzimuthGEO.Properties.Appearance.Options.UseForeColor = True
        Me.AzimuthGEO.Properties.Appearance.Options.UseTextOptions = True
        Me.AzimuthGEO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AzimuthGEO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AzimuthGEO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.AzimuthGEO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AzimuthGEO.Properties.ReadOnly = True
        Me.AzimuthGEO.Size = New System.Drawing.Size(146, 20)
        Me.AzimuthGEO.StyleController = Me.LayoutControl1
        Me.AzimuthGEO.TabIndex = 7
        '
        'CloseButton
        '
        Me.CloseButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CloseButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CloseButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CloseButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CloseButton.Appearance.Options.UseBackColor = True
        Me.CloseButton.Appearance.Options.UseBorderColor = True
        Me.CloseButton.Appearance.Options.UseFont = True
        Me.CloseButton.Appearance.Options.UseForeColor = True
        Me.CloseButton.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.CloseButton.AppearanceHovered.Options.UseBackColor = True
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CloseButton.ImageOptions.Image = CType(resources.GetObject("CloseButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(2, 371)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(619, 22)
        Me.CloseButton.StyleController = Me.LayoutControl1
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "CLOSE"
        '
        'ComputeGSORAAN
        '
        Me.ComputeGSORAAN.AllowFocus = False
        Me.ComputeGSORAAN.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ComputeGSORAAN.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ComputeGSORAAN.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComputeGSORAAN.Appearance.ForeColor = System.Drawing.Color.White
        Me.ComputeGSORAAN.Appearance.Options.UseBackColor = True
        Me.ComputeGSORAAN.Appearance.Options.UseBorderColor = True
        Me.ComputeGSORAAN.Appearance.Options.UseFont = True
        Me.ComputeGSORAAN.Appearance.Options.UseForeColor = True
        Me.ComputeGSORAAN.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ComputeGSORAAN.AppearanceHovered.Options.UseBackColor = True
        Me.ComputeGSORAAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComputeGSORAAN.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ComputeGSORAAN.Location = New System.Drawing.Point(76, 77)
        Me.ComputeGSORAAN.MaximumSize = New System.Drawing.Size(0, 25)
        Me.ComputeGSORAAN.MinimumSize = New System.Drawing.Size(0, 25)
        Me.ComputeGSORAAN.Name = "ComputeGSORAAN"
        Me.ComputeGSORAAN.Size = New System.Drawing.Size(150, 25)
        Me.ComputeGSORAAN.StyleController = Me.LayoutControl1
        Me.ComputeGSORAAN.TabIndex = 5
        Me.ComputeGSORAAN.Text = "COMPUTE RAAN"
        '
        'DateFromVictim
        '
        Me.DateFromVictim.AllowFocus = False
        Me.DateFromVictim.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.DateFromVictim.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.DateFromVictim.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DateFromVictim.Appearance.ForeColor = System.Drawing.Color.White
        Me.DateFromVictim.Appearance.Options.UseBackColor = True
        Me.DateFromVictim.Appearance.Options.UseBorderColor = True
        Me.DateFromVictim.Appearance.Options.UseFont = True
        Me.DateFromVictim.Appearance.Options.UseForeColor = True
        Me.DateFromVictim.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.DateFromVictim.AppearanceHovered.Options.UseBackColor = True
        Me.DateFromVictim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DateFromVictim.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateFromVictim.Location = New System.Drawing.Point(155, 234)
        Me.DateFromVictim.MaximumSize = New System.Drawing.Size(0, 35)
        Me.DateFromVictim.Name = "DateFromVictim"
        Me.DateFromVictim.Size = New System.Drawing.Size(146, 35)
        Me.DateFromVictim.StyleController = Me.LayoutControl1
        Me.DateFromVictim.TabIndex = 5
        Me.DateFromVictim.Text = "From Victim"
        '
        'EpochDateSSO
        '
        Me.EpochDateSSO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EpochDateSSO.EditValue = Nothing
        Me.EpochDateSSO.Location = New System.Drawing.Point(322, 42)
        Me.EpochDateSSO.MaximumSize = New System.Drawing.Size(146, 0)
        Me.EpochDateSSO.Name = "EpochDateSSO"
        Me.EpochDateSSO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochDateSSO.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDateSSO.Properties.Appearance.Options.UseBackColor = True
        Me.EpochDateSSO.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochDateSSO.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochDateSSO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochDateSSO.Properties.AppearanceCalendar.Button.BackColor = System.Drawing.Color.White
        Me.EpochDateSSO.Properties.AppearanceCalendar.Button.Options.UseBackColor = True
        Me.EpochDateSSO.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.White
        Me.EpochDateSSO.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.EpochDateSSO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject21.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject21.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject21.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject21.Options.UseBackColor = True
        SerializableAppearanceObject21.Options.UseBorderColor = True
        SerializableAppearanceObject21.Options.UseForeColor = True
        Me.EpochDateSSO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.EpochDateSSO.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EpochDateSSO.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.EpochDateSSO.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDateSSO.Size = New System.Drawing.Size(146, 20)
        Me.EpochDateSSO.StyleController = Me.LayoutControl1
        Me.EpochDateSSO.TabIndex = 32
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
        Me.LabelControl2.Location = New System.Drawing.Point(322, 5)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(0, 16)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(220, 13)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(296, 16)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 30
        Me.LabelControl2.Text = "RAAN/MLTAN CALCULATION FOR SSO ORBITS"
        '
        'RAANSSO
        '
        Me.RAANSSO.EditValue = ""
        Me.RAANSSO.Location = New System.Drawing.Point(472, 121)
        Me.RAANSSO.MaximumSize = New System.Drawing.Size(146, 0)
        Me.RAANSSO.MinimumSize = New System.Drawing.Size(146, 0)
        Me.RAANSSO.Name = "RAANSSO"
        Me.RAANSSO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RAANSSO.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RAANSSO.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.RAANSSO.Properties.Appearance.Options.UseBackColor = True
        Me.RAANSSO.Properties.Appearance.Options.UseBorderColor = True
        Me.RAANSSO.Properties.Appearance.Options.UseForeColor = True
        Me.RAANSSO.Properties.Appearance.Options.UseTextOptions = True
        Me.RAANSSO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RAANSSO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RAANSSO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.RAANSSO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RAANSSO.Size = New System.Drawing.Size(146, 20)
        Me.RAANSSO.StyleController = Me.LayoutControl1
        Me.RAANSSO.TabIndex = 7
        '
        'EpochTimeSSO
        '
        Me.EpochTimeSSO.Location = New System.Drawing.Point(472, 42)
        Me.EpochTimeSSO.MinimumSize = New System.Drawing.Size(146, 0)
        Me.EpochTimeSSO.Name = "EpochTimeSSO"
        Me.EpochTimeSSO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochTimeSSO.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochTimeSSO.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.EpochTimeSSO.Properties.Appearance.Options.UseBackColor = True
        Me.EpochTimeSSO.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochTimeSSO.Properties.Appearance.Options.UseForeColor = True
        Me.EpochTimeSSO.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochTimeSSO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochTimeSSO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EpochTimeSSO.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochTimeSSO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EpochTimeSSO.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.EpochTimeSSO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.EpochTimeSSO.Size = New System.Drawing.Size(146, 20)
        Me.EpochTimeSSO.StyleController = Me.LayoutControl1
        Me.EpochTimeSSO.TabIndex = 29
        '
        'ComputeSSORAAN
        '
        Me.ComputeSSORAAN.AllowFocus = False
        Me.ComputeSSORAAN.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ComputeSSORAAN.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ComputeSSORAAN.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComputeSSORAAN.Appearance.ForeColor = System.Drawing.Color.White
        Me.ComputeSSORAAN.Appearance.Options.UseBackColor = True
        Me.ComputeSSORAAN.Appearance.Options.UseBorderColor = True
        Me.ComputeSSORAAN.Appearance.Options.UseFont = True
        Me.ComputeSSORAAN.Appearance.Options.UseForeColor = True
        Me.ComputeSSORAAN.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ComputeSSORAAN.AppearanceHovered.Options.UseBackColor = True
        Me.ComputeSSORAAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComputeSSORAAN.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ComputeSSORAAN.Location = New System.Drawing.Point(472, 77)
        Me.ComputeSSORAAN.MaximumSize = New System.Drawing.Size(146, 25)
        Me.ComputeSSORAAN.MinimumSize = New System.Drawing.Size(146, 25)
        Me.ComputeSSORAAN.Name = "ComputeSSORAAN"
        Me.ComputeSSORAAN.Size = New System.Drawing.Size(146, 25)
        Me.ComputeSSORAAN.StyleController = Me.LayoutControl1
        Me.ComputeSSORAAN.TabIndex = 5
        Me.ComputeSSORAAN.Text = "COMPUTE RAAN"
        '
        'MLTAN
        '
        Me.MLTAN.EditValue = ""
        Me.MLTAN.Location = New System.Drawing.Point(322, 121)
        Me.MLTAN.MaximumSize = New System.Drawing.Size(146, 0)
        Me.MLTAN.MinimumSize = New System.Drawing.Size(146, 0)
        Me.MLTAN.Name = "MLTAN"
        Me.MLTAN.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MLTAN.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MLTAN.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.MLTAN.Properties.Appearance.Options.UseBackColor = True
        Me.MLTAN.Properties.Appearance.Options.UseBorderColor = True
        Me.MLTAN.Properties.Appearance.Options.UseForeColor = True
        Me.MLTAN.Properties.Appearance.Options.UseTextOptions = True
        Me.MLTAN.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MLTAN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MLTAN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MLTAN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MLTAN.Size = New System.Drawing.Size(146, 20)
        Me.MLTAN.StyleController = Me.LayoutControl1
        Me.MLTAN.TabIndex = 7
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowFocus = False
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseBorderColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.SimpleButton1.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton1.Location = New System.Drawing.Point(322, 77)
        Me.SimpleButton1.MaximumSize = New System.Drawing.Size(0, 25)
        Me.SimpleButton1.MinimumSize = New System.Drawing.Size(0, 25)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(146, 25)
        Me.SimpleButton1.StyleController = Me.LayoutControl1
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "COMPUTE MLTAN"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGGSORAAN, Me.LCGElevAzimuth, Me.EmptySpaceItem1, Me.EmptySpaceItem6, Me.LCGSSORAAN, Me.LCIClose, Me.EmptySpaceItem5})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(623, 395)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGGSORAAN
        '
        Me.LCGGSORAAN.AppearanceGroup.Options.UseTextOptions = True
        Me.LCGGSORAAN.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGGSORAAN.CustomizationFormText = "LCIGSORAAN"
        Me.LCGGSORAAN.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIEpochDate, Me.LCILC6, Me.LCIRAAN, Me.LCIEpochTime, Me.EmptySpaceItem2, Me.LCIClose1, Me.EmptySpaceItem7, Me.EmptySpaceItem8})
        Me.LCGGSORAAN.Location = New System.Drawing.Point(0, 0)
        Me.LCGGSORAAN.Name = "LCGGSORAAN"
        Me.LCGGSORAAN.OptionsItemText.TextToControlDistance = 5
        Me.LCGGSORAAN.Size = New System.Drawing.Size(306, 146)
        Me.LCGGSORAAN.Text = "LCIGSORAAN"
        Me.LCGGSORAAN.TextVisible = False
        '
        'LCIEpochDate
        '
        Me.LCIEpochDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIEpochDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIEpochDate.Control = Me.EpochDate
        Me.LCIEpochDate.CustomizationFormText = "Epoch Date"
        Me.LCIEpochDate.Location = New System.Drawing.Point(0, 22)
        Me.LCIEpochDate.MinSize = New System.Drawing.Size(150, 39)
        Me.LCIEpochDate.Name = "LCIEpochDate"
        Me.LCIEpochDate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEpochDate.Size = New System.Drawing.Size(150, 40)
        Me.LCIEpochDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEpochDate.Text = "Epoch Date"
        Me.LCIEpochDate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochDate.TextSize = New System.Drawing.Size(146, 13)
        '
        'LCILC6
        '
        Me.LCILC6.Control = Me.LabelRAANGSO
        Me.LCILC6.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC6.Location = New System.Drawing.Point(0, 0)
        Me.LCILC6.MaxSize = New System.Drawing.Size(0, 22)
        Me.LCILC6.MinSize = New System.Drawing.Size(224, 22)
        Me.LCILC6.Name = "LCILC6"
        Me.LCILC6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCILC6.Size = New System.Drawing.Size(300, 22)
        Me.LCILC6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILC6.Text = "LCIInterferenceLabel"
        Me.LCILC6.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC6.TextVisible = False
        '
        'LCIRAAN
        '
        Me.LCIRAAN.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIRAAN.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIRAAN.Control = Me.RAAN
        Me.LCIRAAN.CustomizationFormText = "Duration"
        Me.LCIRAAN.Location = New System.Drawing.Point(71, 101)
        Me.LCIRAAN.Name = "LCIRAAN"
        Me.LCIRAAN.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRAAN.Size = New System.Drawing.Size(154, 39)
        Me.LCIRAAN.Text = "RAAN [deg]"
        Me.LCIRAAN.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRAAN.TextSize = New System.Drawing.Size(146, 13)
        '
        'LCIEpochTime
        '
        Me.LCIEpochTime.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIEpochTime.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIEpochTime.Control = Me.EpochTime
        Me.LCIEpochTime.CustomizationFormText = "Epoch Time"
        Me.LCIEpochTime.Location = New System.Drawing.Point(150, 22)
        Me.LCIEpochTime.MaxSize = New System.Drawing.Size(0, 40)
        Me.LCIEpochTime.MinSize = New System.Drawing.Size(150, 40)
        Me.LCIEpochTime.Name = "LCIEpochTime"
        Me.LCIEpochTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEpochTime.Size = New System.Drawing.Size(150, 40)
        Me.LCIEpochTime.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEpochTime.Text = "Epoch Time"
        Me.LCIEpochTime.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochTime.TextSize = New System.Drawing.Size(146, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 62)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(0, 10)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(110, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(300, 10)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIClose1
        '
        Me.LCIClose1.Control = Me.ComputeGSORAAN
        Me.LCIClose1.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose1.Location = New System.Drawing.Point(71, 72)
        Me.LCIClose1.Name = "LCIClose1"
        Me.LCIClose1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose1.Size = New System.Drawing.Size(154, 29)
        Me.LCIClose1.Text = "LayoutControlItem2"
        Me.LCIClose1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose1.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(225, 72)
        Me.EmptySpaceItem7.MaxSize = New System.Drawing.Size(75, 0)
        Me.EmptySpaceItem7.MinSize = New System.Drawing.Size(75, 20)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(75, 68)
        Me.EmptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 72)
        Me.EmptySpaceItem8.MaxSize = New System.Drawing.Size(71, 78)
        Me.EmptySpaceItem8.MinSize = New System.Drawing.Size(71, 2)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(71, 68)
        Me.EmptySpaceItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGElevAzimuth
        '
        Me.LCGElevAzimuth.AppearanceGroup.Options.UseTextOptions = True
        Me.LCGElevAzimuth.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGElevAzimuth.CustomizationFormText = "LCIGSORAAN"
        Me.LCGElevAzimuth.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILC1, Me.LCIAlevationGEO, Me.LCILatitudeLocation, Me.LCILongitudeGEO, Me.LCIRangeGEO, Me.LCILongitudeLocation, Me.LCIAzimuthGeo, Me.EmptySpaceItem4, Me.LCIClose2})
        Me.LCGElevAzimuth.Location = New System.Drawing.Point(0, 156)
        Me.LCGElevAzimuth.Name = "LCGElevAzimuth"
        Me.LCGElevAzimuth.OptionsItemText.TextToControlDistance = 5
        Me.LCGElevAzimuth.Size = New System.Drawing.Size(306, 213)
        Me.LCGElevAzimuth.Text = "LCIGSORAAN"
        Me.LCGElevAzimuth.TextVisible = False
        '
        'LCILC1
        '
        Me.LCILC1.Control = Me.LabelControl1
        Me.LCILC1.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC1.Location = New System.Drawing.Point(0, 0)
        Me.LCILC1.MaxSize = New System.Drawing.Size(0, 34)
        Me.LCILC1.MinSize = New System.Drawing.Size(224, 22)
        Me.LCILC1.Name = "LCILC1"
        Me.LCILC1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCILC1.Size = New System.Drawing.Size(300, 34)
        Me.LCILC1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILC1.Text = "LCIInterferenceLabel"
        Me.LCILC1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC1.TextVisible = False
        '
        'LCIAlevationGEO
        '
        Me.LCIAlevationGEO.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIAlevationGEO.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIAlevationGEO.Control = Me.ElevationGEO
        Me.LCIAlevationGEO.CustomizationFormText = "Duration"
        Me.LCIAlevationGEO.Location = New System.Drawing.Point(0, 129)
        Me.LCIAlevationGEO.Name = "LCIAlevationGEO"
        Me.LCIAlevationGEO.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAlevationGEO.Size = New System.Drawing.Size(150, 39)
        Me.LCIAlevationGEO.Text = "Elevation [deg]"
        Me.LCIAlevationGEO.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAlevationGEO.TextSize = New System.Drawing.Size(146, 13)
        '
        'LCILatitudeLocation
        '
        Me.LCILatitudeLocation.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCILatitudeLocation.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCILatitudeLocation.Control = Me.LatitudeLocation
        Me.LCILatitudeLocation.CustomizationFormText = "Duration"
        Me.LCILatitudeLocation.Location = New System.Drawing.Point(0, 34)
        Me.LCILatitudeLocation.Name = "LCILatitudeLocation"
        Me.LCILatitudeLocation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILatitudeLocation.Size = New System.Drawing.Size(150, 39)
        Me.LCILatitudeLocation.Text = "Location Latitude [deg]"
        Me.LCILatitudeLocation.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILatitudeLocation.TextSize = New System.Drawing.Size(146, 13)
        '
        'LCILongitudeGEO
        '
        Me.LCILongitudeGEO.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCILongitudeGEO.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCILongitudeGEO.Control = Me.LongitudeGEO
        Me.LCILongitudeGEO.CustomizationFormText = "Duration"
        Me.LCILongitudeGEO.Location = New System.Drawing.Point(0, 73)
        Me.LCILongitudeGEO.Name = "LCILongitudeGEO"
        Me.LCILongitudeGEO.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILongitudeGEO.Size = New System.Drawing.Size(150, 39)
        Me.LCILongitudeGEO.Text = "Geostationary Position [deg]"
        Me.LCILongitudeGEO.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILongitudeGEO.TextSize = New System.Drawing.Size(146, 13)
        '
        'LCIRangeGEO
        '
        Me.LCIRangeGEO.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIRangeGEO.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIRangeGEO.Control = Me.RangeGEO
        Me.LCIRangeGEO.CustomizationFormText = "Duration"
        Me.LCIRangeGEO.Location = New System.Drawing.Point(0, 168)
        Me.LCIRangeGEO.Name = "LCIRangeGEO"
        Me.LCIRangeGEO.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRangeGEO.Size = New System.Drawing.Size(300, 39)
        Me.LCIRangeGEO.Text = "Range Satellite - Location [km]"
        Me.LCIRangeGEO.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRangeGEO.TextSize = New System.Drawing.Size(146, 13)
        '
        'LCILongitudeLocation
        '
        Me.LCILongitudeLocation.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCILongitudeLocation.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCILongitudeLocation.Control = Me.LongitudeLocation
        Me.LCILongitudeLocation.CustomizationFormText = "Duration"
        Me.LCILongitudeLocation.Location = New System.Drawing.Point(150, 34)
        Me.LCILongitudeLocation.Name = "LCILongitudeLocation"
        Me.LCILongitudeLocation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILongitudeLocation.Size = New System.Drawing.Size(150, 39)
        Me.LCILongitudeLocation.Text = "Location Longitude [deg]"
        Me.LCILongitudeLocation.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILongitudeLocation.TextSize = New System.Drawing.Size(146, 13)
        '
        'LCIAzimuthGeo
        '
        Me.LCIAzimuthGeo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIAzimuthGeo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIAzimuthGeo.Control = Me.AzimuthGEO
        Me.LCIAzimuthGeo.CustomizationFormText = "Duration"
        Me.LCIAzimuthGeo.Location = New System.Drawing.Point(150, 129)
        Me.LCIAzimuthGeo.Name = "LCIAzimuthGeo"
        Me.LCIAzimuthGeo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAzimuthGeo.Size = New System.Drawing.Size(150, 39)
        Me.LCIAzimuthGeo.Text = "Azimuth [deg]"
        Me.LCIAzimuthGeo.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAzimuthGeo.TextSize = New System.Drawing.Size(146, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 112)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(252, 17)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(252, 17)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(300, 17)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIClose2
        '
        Me.LCIClose2.Control = Me.DateFromVictim
        Me.LCIClose2.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose2.Location = New System.Drawing.Point(150, 73)
        Me.LCIClose2.Name = "LCIClose2"
        Me.LCIClose2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose2.Size = New System.Drawing.Size(150, 39)
        Me.LCIClose2.Text = "LayoutControlItem2"
        Me.LCIClose2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 146)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 10)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 10)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(306, 10)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(317, 146)
        Me.EmptySpaceItem6.MaxSize = New System.Drawing.Size(317, 223)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(300, 223)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(306, 223)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGSSORAAN
        '
        Me.LCGSSORAAN.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGSSORAAN.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGSSORAAN.CustomizationFormText = "LCIGSORAAN"
        Me.LCGSSORAAN.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIEpochDateSSO, Me.LCILC2, Me.LCIRAAN1, Me.LCIEpochTimeSSO, Me.EmptySpaceItem3, Me.LCIMLTAN, Me.LCIClose3, Me.LCIClose4})
        Me.LCGSSORAAN.Location = New System.Drawing.Point(317, 0)
        Me.LCGSSORAAN.Name = "LCGSSORAAN"
        Me.LCGSSORAAN.OptionsItemText.TextToControlDistance = 5
        Me.LCGSSORAAN.Size = New System.Drawing.Size(306, 146)
        Me.LCGSSORAAN.Text = "LCIGSORAAN"
        Me.LCGSSORAAN.TextVisible = False
        '
        'LCIEpochDateSSO
        '
        Me.LCIEpochDateSSO.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIEpochDateSSO.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIEpochDateSSO.Control = Me.EpochDateSSO
        Me.LCIEpochDateSSO.CustomizationFormText = "Epoch Date"
        Me.LCIEpochDateSSO.Location = New System.Drawing.Point(0, 22)
        Me.LCIEpochDateSSO.MaxSize = New System.Drawing.Size(150, 0)
        Me.LCIEpochDateSSO.MinSize = New System.Drawing.Size(150, 40)
        Me.LCIEpochDateSSO.Name = "LCIEpochDateSSO"
        Me.LCIEpochDateSSO.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEpochDateSSO.Size = New System.Drawing.Size(150, 40)
        Me.LCIEpochDateSSO.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEpochDateSSO.Text = "Epoch Date"
        Me.LCIEpochDateSSO.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochDateSSO.TextSize = New System.Drawing.Size(146, 13)
        '
        'LCILC2
        '
        Me.LCILC2.Control = Me.LabelControl2
        Me.LCILC2.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC2.Location = New System.Drawing.Point(0, 0)
        Me.LCILC2.MaxSize = New System.Drawing.Size(0, 22)
        Me.LCILC2.MinSize = New System.Drawing.Size(224, 22)
        Me.LCILC2.Name = "LCILC2"
        Me.LCILC2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCILC2.Size = New System.Drawing.Size(300, 22)
        Me.LCILC2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILC2.Text = "LCIInterferenceLabel"
        Me.LCILC2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC2.TextVisible = False
        '
        'LCIRAAN1
        '
        Me.LCIRAAN1.Control = Me.RAANSSO
        Me.LCIRAAN1.CustomizationFormText = "Duration"
        Me.LCIRAAN1.Location = New System.Drawing.Point(150, 101)
        Me.LCIRAAN1.MaxSize = New System.Drawing.Size(150, 0)
        Me.LCIRAAN1.MinSize = New System.Drawing.Size(124, 39)
        Me.LCIRAAN1.Name = "LCIRAAN1"
        Me.LCIRAAN1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRAAN1.Size = New System.Drawing.Size(150, 39)
        Me.LCIRAAN1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIRAAN1.Text = "RAAN [deg]"
        Me.LCIRAAN1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRAAN1.TextSize = New System.Drawing.Size(146, 13)
        '
        'LCIEpochTimeSSO
        '
        Me.LCIEpochTimeSSO.Control = Me.EpochTimeSSO
        Me.LCIEpochTimeSSO.CustomizationFormText = "Epoch Time"
        Me.LCIEpochTimeSSO.Location = New System.Drawing.Point(150, 22)
        Me.LCIEpochTimeSSO.MaxSize = New System.Drawing.Size(150, 0)
        Me.LCIEpochTimeSSO.MinSize = New System.Drawing.Size(150, 40)
        Me.LCIEpochTimeSSO.Name = "LCIEpochTimeSSO"
        Me.LCIEpochTimeSSO.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEpochTimeSSO.Size = New System.Drawing.Size(150, 40)
        Me.LCIEpochTimeSSO.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEpochTimeSSO.Text = "Epoch Time"
        Me.LCIEpochTimeSSO.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochTimeSSO.TextSize = New System.Drawing.Size(146, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 62)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(0, 10)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(110, 10)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(300, 10)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIMLTAN
        '
        Me.LCIMLTAN.Control = Me.MLTAN
        Me.LCIMLTAN.CustomizationFormText = "Duration"
        Me.LCIMLTAN.Location = New System.Drawing.Point(0, 101)
        Me.LCIMLTAN.MaxSize = New System.Drawing.Size(150, 0)
        Me.LCIMLTAN.MinSize = New System.Drawing.Size(124, 39)
        Me.LCIMLTAN.Name = "LCIMLTAN"
        Me.LCIMLTAN.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMLTAN.Size = New System.Drawing.Size(150, 39)
        Me.LCIMLTAN.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMLTAN.Text = "MLTAN"
        Me.LCIMLTAN.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMLTAN.TextSize = New System.Drawing.Size(146, 13)
        '
        'LCIClose3
        '
        Me.LCIClose3.Control = Me.ComputeSSORAAN
        Me.LCIClose3.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose3.Location = New System.Drawing.Point(150, 72)
        Me.LCIClose3.MaxSize = New System.Drawing.Size(150, 0)
        Me.LCIClose3.MinSize = New System.Drawing.Size(150, 29)
        Me.LCIClose3.Name = "LCIClose3"
        Me.LCIClose3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose3.Size = New System.Drawing.Size(150, 29)
        Me.LCIClose3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIClose3.Text = "LayoutControlItem2"
        Me.LCIClose3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose3.TextVisible = False
        '
        'LCIClose4
        '
        Me.LCIClose4.Control = Me.SimpleButton1
        Me.LCIClose4.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose4.Location = New System.Drawing.Point(0, 72)
        Me.LCIClose4.Name = "LCIClose4"
        Me.LCIClose4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose4.Size = New System.Drawing.Size(150, 29)
        Me.LCIClose4.Text = "LayoutControlItem2"
        Me.LCIClose4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose4.TextVisible = False
        '
        'LCIClose
        '
        Me.LCIClose.Control = Me.CloseButton
        Me.LCIClose.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose.Location = New System.Drawing.Point(0, 369)
        Me.LCIClose.Name = "LCIClose"
        Me.LCIClose.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose.Size = New System.Drawing.Size(623, 26)
        Me.LCIClose.Text = "LayoutControlItem2"
        Me.LCIClose.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(306, 0)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(11, 369)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'GSOUtilities
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 395)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "GSOUtilities"
        Me.Text = "GSO & SSO Utilities"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RAAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElevationGEO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LatitudeLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongitudeGEO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RangeGEO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongitudeLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AzimuthGEO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDateSSO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDateSSO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RAANSSO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochTimeSSO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MLTAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGGSORAAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRAAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGElevAzimuth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAlevationGEO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitudeLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeGEO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRangeGEO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitudeLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAzimuthGeo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGSSORAAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochDateSSO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRAAN1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochTimeSSO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMLTAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EpochDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelRAANGSO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RAAN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EpochTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGGSORAAN As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIEpochDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILC6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRAAN As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEpochTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElevationGEO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LatitudeLocation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LongitudeGEO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RangeGEO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LongitudeLocation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AzimuthGEO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGElevAzimuth As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCILC1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAlevationGEO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILatitudeLocation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitudeGEO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRangeGEO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILongitudeLocation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAzimuthGeo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIClose As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ComputeGSORAAN As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateFromVictim As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIClose1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIClose2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EpochDateSSO As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RAANSSO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EpochTimeSSO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComputeSSORAAN As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCGSSORAAN As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIEpochDateSSO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILC2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRAAN1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEpochTimeSSO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIClose3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MLTAN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIMLTAN As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIClose4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
End Class
