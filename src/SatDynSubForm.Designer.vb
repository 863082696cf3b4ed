<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SatDynSubForm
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
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SatDynSubForm))
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.EpochDate = New DevExpress.XtraEditors.DateEdit()
        Me.SemiMajorAxis = New DevExpress.XtraEditors.TextEdit()
        Me.ID = New DevExpress.XtraEditors.TextEdit()
        Me.Apogee = New DevExpress.XtraEditors.TextEdit()
        Me.Perigee = New DevExpress.XtraEditors.TextEdit()
        Me.RightAscension = New DevExpress.XtraEditors.TextEdit()
        Me.MeanAnomaly = New DevExpress.XtraEditors.TextEdit()
        Me.Eccentricity = New DevExpress.XtraEditors.TextEdit()
        Me.PerigeeArgument = New DevExpress.XtraEditors.TextEdit()
        Me.RevolutionTime = New DevExpress.XtraEditors.TextEdit()
        Me.TrueAnomaly = New DevExpress.XtraEditors.TextEdit()
        Me.Inclination = New DevExpress.XtraEditors.TextEdit()
        Me.EpochTime = New DevExpress.XtraEditors.TextEdit()
        Me.MinimumRange = New DevExpress.XtraEditors.TextEdit()
        Me.MLTAN = New DevExpress.XtraEditors.TextEdit()
        Me.SSObutton = New DevExpress.XtraEditors.CheckButton()
        Me.ComboBoxStation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LoadDB = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenDB = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroupMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGDynamics = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCISemiMajorAxis = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIApogee = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPerigee = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRightAscension = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMeanAnomaly = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEccentricity = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPerigeeArg = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRevolutionTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITrueAnomaly = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInclination = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITrueAnomaly1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMinRange = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIOpenDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIOpenDB = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIComboStation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIMLTAN = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SemiMajorAxis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Apogee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perigee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightAscension.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeanAnomaly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eccentricity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerigeeArgument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevolutionTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrueAnomaly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inclination.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimumRange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MLTAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxStation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISemiMajorAxis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIApogee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPerigee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRightAscension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMeanAnomaly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEccentricity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPerigeeArg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRevolutionTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITrueAnomaly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInclination, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITrueAnomaly1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMinRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIOpenDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIOpenDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIComboStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMLTAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.EpochDate)
        Me.LayoutControl.Controls.Add(Me.SemiMajorAxis)
        Me.LayoutControl.Controls.Add(Me.ID)
        Me.LayoutControl.Controls.Add(Me.Apogee)
        Me.LayoutControl.Controls.Add(Me.Perigee)
        Me.LayoutControl.Controls.Add(Me.RightAscension)
        Me.LayoutControl.Controls.Add(Me.MeanAnomaly)
        Me.LayoutControl.Controls.Add(Me.Eccentricity)
        Me.LayoutControl.Controls.Add(Me.PerigeeArgument)
        Me.LayoutControl.Controls.Add(Me.RevolutionTime)
        Me.LayoutControl.Controls.Add(Me.TrueAnomaly)
        Me.LayoutControl.Controls.Add(Me.Inclination)
        Me.LayoutControl.Controls.Add(Me.EpochTime)
        Me.LayoutControl.Controls.Add(Me.MinimumRange)
        Me.LayoutControl.Controls.Add(Me.MLTAN)
        Me.LayoutControl.Controls.Add(Me.SSObutton)
        Me.LayoutControl.Controls.Add(Me.ComboBoxStation)
        Me.LayoutControl.Controls.Add(Me.LabelControl11)
        Me.LayoutControl.Controls.Add(Me.LoadDB)
        Me.LayoutControl.Controls.Add(Me.OpenDB)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(584, 156, 450, 400)
        Me.LayoutControl.Root = Me.LayoutControlGroupMain
        Me.LayoutControl.Size = New System.Drawing.Size(490, 190)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'EpochDate
        '
        Me.EpochDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EpochDate.EditValue = Nothing
        Me.EpochDate.Location = New System.Drawing.Point(5, 159)
        Me.EpochDate.Name = "EpochDate"
        Me.EpochDate.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochDate.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochDate.Properties.AppearanceCalendar.Button.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.AppearanceCalendar.Button.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.AppearanceCalendar.Button.ForeColor = System.Drawing.Color.Black
        Me.EpochDate.Properties.AppearanceCalendar.Button.Options.UseBackColor = True
        Me.EpochDate.Properties.AppearanceCalendar.Button.Options.UseBorderColor = True
        Me.EpochDate.Properties.AppearanceCalendar.Button.Options.UseForeColor = True
        Me.EpochDate.Properties.AppearanceCalendar.ButtonHighlighted.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.AppearanceCalendar.ButtonHighlighted.Options.UseBackColor = True
        Me.EpochDate.Properties.AppearanceCalendar.CalendarHeader.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.AppearanceCalendar.CalendarHeader.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.AppearanceCalendar.CalendarHeader.Options.UseBackColor = True
        Me.EpochDate.Properties.AppearanceCalendar.CalendarHeader.Options.UseBorderColor = True
        Me.EpochDate.Properties.AppearanceCalendar.Header.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.AppearanceCalendar.Header.Options.UseBorderColor = True
        Me.EpochDate.Properties.AppearanceCalendar.HeaderHighlighted.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.AppearanceCalendar.HeaderHighlighted.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.AppearanceCalendar.HeaderHighlighted.Options.UseBackColor = True
        Me.EpochDate.Properties.AppearanceCalendar.HeaderHighlighted.Options.UseBorderColor = True
        Me.EpochDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.Gainsboro
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.EpochDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.EpochDate.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.EpochDate.Properties.CalendarTimeProperties.AllowFocused = False
        Me.EpochDate.Properties.CalendarTimeProperties.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Properties.CalendarTimeProperties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.CalendarTimeProperties.Appearance.Options.UseBackColor = True
        Me.EpochDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EpochDate.Properties.CalendarTimeProperties.ContextImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "HH:mm:ss"
        Me.EpochDate.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.EpochDate.Properties.CalendarTimeProperties.Mask.UseMaskAsDisplayFormat = True
        Me.EpochDate.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.EpochDate.Properties.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.EpochDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.EpochDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.EpochDate.Properties.HighlightHolidays = False
        Me.EpochDate.Properties.Mask.EditMask = "G"
        Me.EpochDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.EpochDate.Properties.ShowMonthNavigationButtons = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Properties.ShowYearNavigationButtons = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Size = New System.Drawing.Size(117, 20)
        Me.EpochDate.StyleController = Me.LayoutControl
        Me.EpochDate.TabIndex = 32
        '
        'SemiMajorAxis
        '
        Me.SemiMajorAxis.Location = New System.Drawing.Point(5, 81)
        Me.SemiMajorAxis.MaximumSize = New System.Drawing.Size(117, 20)
        Me.SemiMajorAxis.MinimumSize = New System.Drawing.Size(117, 20)
        Me.SemiMajorAxis.Name = "SemiMajorAxis"
        Me.SemiMajorAxis.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SemiMajorAxis.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SemiMajorAxis.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SemiMajorAxis.Properties.Appearance.Options.UseBackColor = True
        Me.SemiMajorAxis.Properties.Appearance.Options.UseBorderColor = True
        Me.SemiMajorAxis.Properties.Appearance.Options.UseForeColor = True
        Me.SemiMajorAxis.Properties.Appearance.Options.UseTextOptions = True
        Me.SemiMajorAxis.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SemiMajorAxis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SemiMajorAxis.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.SemiMajorAxis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SemiMajorAxis.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.SemiMajorAxis.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SemiMajorAxis.Size = New System.Drawing.Size(117, 20)
        Me.SemiMajorAxis.StyleController = Me.LayoutControl
        Me.SemiMajorAxis.TabIndex = 19
        '
        'ID
        '
        Me.ID.Location = New System.Drawing.Point(5, 42)
        Me.ID.MaximumSize = New System.Drawing.Size(117, 20)
        Me.ID.MinimumSize = New System.Drawing.Size(117, 20)
        Me.ID.Name = "ID"
        Me.ID.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ID.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ID.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ID.Properties.Appearance.Options.UseBackColor = True
        Me.ID.Properties.Appearance.Options.UseBorderColor = True
        Me.ID.Properties.Appearance.Options.UseForeColor = True
        Me.ID.Properties.Appearance.Options.UseTextOptions = True
        Me.ID.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ID.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ID.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ID.Size = New System.Drawing.Size(117, 20)
        Me.ID.StyleController = Me.LayoutControl
        Me.ID.TabIndex = 18
        '
        'Apogee
        '
        Me.Apogee.Location = New System.Drawing.Point(126, 81)
        Me.Apogee.MaximumSize = New System.Drawing.Size(117, 20)
        Me.Apogee.MinimumSize = New System.Drawing.Size(117, 20)
        Me.Apogee.Name = "Apogee"
        Me.Apogee.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Apogee.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Apogee.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Apogee.Properties.Appearance.Options.UseBackColor = True
        Me.Apogee.Properties.Appearance.Options.UseBorderColor = True
        Me.Apogee.Properties.Appearance.Options.UseForeColor = True
        Me.Apogee.Properties.Appearance.Options.UseTextOptions = True
        Me.Apogee.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Apogee.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Apogee.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Apogee.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Apogee.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Apogee.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Apogee.Size = New System.Drawing.Size(117, 20)
        Me.Apogee.StyleController = Me.LayoutControl
        Me.Apogee.TabIndex = 23
        '
        'Perigee
        '
        Me.Perigee.Location = New System.Drawing.Point(247, 81)
        Me.Perigee.MaximumSize = New System.Drawing.Size(117, 20)
        Me.Perigee.MinimumSize = New System.Drawing.Size(117, 20)
        Me.Perigee.Name = "Perigee"
        Me.Perigee.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Perigee.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Perigee.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Perigee.Properties.Appearance.Options.UseBackColor = True
        Me.Perigee.Properties.Appearance.Options.UseBorderColor = True
        Me.Perigee.Properties.Appearance.Options.UseForeColor = True
        Me.Perigee.Properties.Appearance.Options.UseTextOptions = True
        Me.Perigee.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Perigee.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Perigee.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Perigee.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Perigee.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Perigee.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Perigee.Size = New System.Drawing.Size(117, 20)
        Me.Perigee.StyleController = Me.LayoutControl
        Me.Perigee.TabIndex = 24
        '
        'RightAscension
        '
        Me.RightAscension.Location = New System.Drawing.Point(126, 120)
        Me.RightAscension.Name = "RightAscension"
        Me.RightAscension.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RightAscension.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RightAscension.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RightAscension.Properties.Appearance.Options.UseBackColor = True
        Me.RightAscension.Properties.Appearance.Options.UseBorderColor = True
        Me.RightAscension.Properties.Appearance.Options.UseForeColor = True
        Me.RightAscension.Properties.Appearance.Options.UseTextOptions = True
        Me.RightAscension.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RightAscension.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RightAscension.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.RightAscension.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.RightAscension.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.RightAscension.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RightAscension.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.RightAscension.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.RightAscension.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.RightAscension.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RightAscension.Size = New System.Drawing.Size(117, 20)
        Me.RightAscension.StyleController = Me.LayoutControl
        Me.RightAscension.TabIndex = 17
        '
        'MeanAnomaly
        '
        Me.MeanAnomaly.Location = New System.Drawing.Point(247, 159)
        Me.MeanAnomaly.Name = "MeanAnomaly"
        Me.MeanAnomaly.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MeanAnomaly.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MeanAnomaly.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.MeanAnomaly.Properties.Appearance.Options.UseBackColor = True
        Me.MeanAnomaly.Properties.Appearance.Options.UseBorderColor = True
        Me.MeanAnomaly.Properties.Appearance.Options.UseForeColor = True
        Me.MeanAnomaly.Properties.Appearance.Options.UseTextOptions = True
        Me.MeanAnomaly.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MeanAnomaly.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MeanAnomaly.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.MeanAnomaly.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MeanAnomaly.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.MeanAnomaly.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MeanAnomaly.Size = New System.Drawing.Size(117, 20)
        Me.MeanAnomaly.StyleController = Me.LayoutControl
        Me.MeanAnomaly.TabIndex = 30
        '
        'Eccentricity
        '
        Me.Eccentricity.Location = New System.Drawing.Point(368, 81)
        Me.Eccentricity.MaximumSize = New System.Drawing.Size(117, 20)
        Me.Eccentricity.MinimumSize = New System.Drawing.Size(117, 20)
        Me.Eccentricity.Name = "Eccentricity"
        Me.Eccentricity.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Eccentricity.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Eccentricity.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Eccentricity.Properties.Appearance.Options.UseBackColor = True
        Me.Eccentricity.Properties.Appearance.Options.UseBorderColor = True
        Me.Eccentricity.Properties.Appearance.Options.UseForeColor = True
        Me.Eccentricity.Properties.Appearance.Options.UseTextOptions = True
        Me.Eccentricity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Eccentricity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Eccentricity.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Eccentricity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Eccentricity.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Eccentricity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Eccentricity.Size = New System.Drawing.Size(117, 20)
        Me.Eccentricity.StyleController = Me.LayoutControl
        Me.Eccentricity.TabIndex = 20
        '
        'PerigeeArgument
        '
        Me.PerigeeArgument.Location = New System.Drawing.Point(247, 120)
        Me.PerigeeArgument.Name = "PerigeeArgument"
        Me.PerigeeArgument.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.PerigeeArgument.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.PerigeeArgument.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PerigeeArgument.Properties.Appearance.Options.UseBackColor = True
        Me.PerigeeArgument.Properties.Appearance.Options.UseBorderColor = True
        Me.PerigeeArgument.Properties.Appearance.Options.UseForeColor = True
        Me.PerigeeArgument.Properties.Appearance.Options.UseTextOptions = True
        Me.PerigeeArgument.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PerigeeArgument.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PerigeeArgument.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.PerigeeArgument.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PerigeeArgument.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.PerigeeArgument.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PerigeeArgument.Size = New System.Drawing.Size(117, 20)
        Me.PerigeeArgument.StyleController = Me.LayoutControl
        Me.PerigeeArgument.TabIndex = 27
        '
        'RevolutionTime
        '
        Me.RevolutionTime.Enabled = False
        Me.RevolutionTime.Location = New System.Drawing.Point(368, 120)
        Me.RevolutionTime.Name = "RevolutionTime"
        Me.RevolutionTime.Properties.AllowFocused = False
        Me.RevolutionTime.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RevolutionTime.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RevolutionTime.Properties.Appearance.Options.UseBackColor = True
        Me.RevolutionTime.Properties.Appearance.Options.UseBorderColor = True
        Me.RevolutionTime.Properties.Appearance.Options.UseTextOptions = True
        Me.RevolutionTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RevolutionTime.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RevolutionTime.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.RevolutionTime.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.RevolutionTime.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.RevolutionTime.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RevolutionTime.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.RevolutionTime.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.RevolutionTime.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.RevolutionTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RevolutionTime.Properties.ReadOnly = True
        Me.RevolutionTime.Size = New System.Drawing.Size(117, 20)
        Me.RevolutionTime.StyleController = Me.LayoutControl
        Me.RevolutionTime.TabIndex = 28
        '
        'TrueAnomaly
        '
        Me.TrueAnomaly.Location = New System.Drawing.Point(368, 159)
        Me.TrueAnomaly.Name = "TrueAnomaly"
        Me.TrueAnomaly.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TrueAnomaly.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TrueAnomaly.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TrueAnomaly.Properties.Appearance.Options.UseBackColor = True
        Me.TrueAnomaly.Properties.Appearance.Options.UseBorderColor = True
        Me.TrueAnomaly.Properties.Appearance.Options.UseForeColor = True
        Me.TrueAnomaly.Properties.Appearance.Options.UseTextOptions = True
        Me.TrueAnomaly.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TrueAnomaly.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrueAnomaly.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.TrueAnomaly.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TrueAnomaly.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.TrueAnomaly.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TrueAnomaly.Size = New System.Drawing.Size(117, 20)
        Me.TrueAnomaly.StyleController = Me.LayoutControl
        Me.TrueAnomaly.TabIndex = 29
        '
        'Inclination
        '
        Me.Inclination.Location = New System.Drawing.Point(5, 120)
        Me.Inclination.Name = "Inclination"
        Me.Inclination.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Inclination.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Inclination.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Inclination.Properties.Appearance.Options.UseBackColor = True
        Me.Inclination.Properties.Appearance.Options.UseBorderColor = True
        Me.Inclination.Properties.Appearance.Options.UseForeColor = True
        Me.Inclination.Properties.Appearance.Options.UseTextOptions = True
        Me.Inclination.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Inclination.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Inclination.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Inclination.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Inclination.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Inclination.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Inclination.Size = New System.Drawing.Size(117, 20)
        Me.Inclination.StyleController = Me.LayoutControl
        Me.Inclination.TabIndex = 21
        '
        'EpochTime
        '
        Me.EpochTime.Location = New System.Drawing.Point(126, 159)
        Me.EpochTime.Name = "EpochTime"
        Me.EpochTime.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochTime.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochTime.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.EpochTime.Properties.Appearance.Options.UseBackColor = True
        Me.EpochTime.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochTime.Properties.Appearance.Options.UseForeColor = True
        Me.EpochTime.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochTime.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EpochTime.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.EpochTime.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.EpochTime.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.EpochTime.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EpochTime.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochTime.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EpochTime.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.EpochTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.EpochTime.Size = New System.Drawing.Size(117, 20)
        Me.EpochTime.StyleController = Me.LayoutControl
        Me.EpochTime.TabIndex = 29
        '
        'MinimumRange
        '
        Me.MinimumRange.Location = New System.Drawing.Point(368, 42)
        Me.MinimumRange.MinimumSize = New System.Drawing.Size(117, 0)
        Me.MinimumRange.Name = "MinimumRange"
        Me.MinimumRange.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MinimumRange.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.MinimumRange.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MinimumRange.Properties.Appearance.Options.UseBackColor = True
        Me.MinimumRange.Properties.Appearance.Options.UseBorderColor = True
        Me.MinimumRange.Properties.Appearance.Options.UseTextOptions = True
        Me.MinimumRange.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MinimumRange.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MinimumRange.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.MinimumRange.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MinimumRange.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.MinimumRange.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MinimumRange.Size = New System.Drawing.Size(117, 20)
        Me.MinimumRange.StyleController = Me.LayoutControl
        Me.MinimumRange.TabIndex = 17
        '
        'MLTAN
        '
        Me.MLTAN.Location = New System.Drawing.Point(163, 42)
        Me.MLTAN.MaximumSize = New System.Drawing.Size(80, 20)
        Me.MLTAN.MinimumSize = New System.Drawing.Size(70, 20)
        Me.MLTAN.Name = "MLTAN"
        Me.MLTAN.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MLTAN.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.MLTAN.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.MLTAN.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.MLTAN.Properties.Appearance.Options.UseBackColor = True
        Me.MLTAN.Properties.Appearance.Options.UseBorderColor = True
        Me.MLTAN.Properties.Appearance.Options.UseForeColor = True
        Me.MLTAN.Properties.Appearance.Options.UseTextOptions = True
        Me.MLTAN.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MLTAN.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.MLTAN.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.MLTAN.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.MLTAN.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.MLTAN.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.MLTAN.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.MLTAN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MLTAN.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.MLTAN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MLTAN.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.MLTAN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MLTAN.Size = New System.Drawing.Size(80, 20)
        Me.MLTAN.StyleController = Me.LayoutControl
        Me.MLTAN.TabIndex = 17
        '
        'SSObutton
        '
        Me.SSObutton.Appearance.BackColor = System.Drawing.Color.White
        Me.SSObutton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SSObutton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SSObutton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SSObutton.Appearance.Options.UseBackColor = True
        Me.SSObutton.Appearance.Options.UseBorderColor = True
        Me.SSObutton.Appearance.Options.UseFont = True
        Me.SSObutton.Appearance.Options.UseForeColor = True
        Me.SSObutton.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SSObutton.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SSObutton.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.SSObutton.AppearancePressed.Options.UseBackColor = True
        Me.SSObutton.AppearancePressed.Options.UseBorderColor = True
        Me.SSObutton.AppearancePressed.Options.UseForeColor = True
        Me.SSObutton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SSObutton.Location = New System.Drawing.Point(126, 20)
        Me.SSObutton.Margin = New System.Windows.Forms.Padding(0)
        Me.SSObutton.MaximumSize = New System.Drawing.Size(0, 18)
        Me.SSObutton.MinimumSize = New System.Drawing.Size(0, 20)
        Me.SSObutton.Name = "SSObutton"
        Me.SSObutton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.SSObutton.Size = New System.Drawing.Size(117, 20)
        Me.SSObutton.StyleController = Me.LayoutControl
        Me.SSObutton.TabIndex = 34
        Me.SSObutton.Text = "SWITCH TO SSO"
        '
        'ComboBoxStation
        '
        Me.ComboBoxStation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBoxStation.Location = New System.Drawing.Point(247, 42)
        Me.ComboBoxStation.MaximumSize = New System.Drawing.Size(117, 20)
        Me.ComboBoxStation.MinimumSize = New System.Drawing.Size(117, 20)
        Me.ComboBoxStation.Name = "ComboBoxStation"
        Me.ComboBoxStation.Properties.AllowFocused = False
        Me.ComboBoxStation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ComboBoxStation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ComboBoxStation.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ComboBoxStation.Properties.Appearance.Options.UseBackColor = True
        Me.ComboBoxStation.Properties.Appearance.Options.UseBorderColor = True
        Me.ComboBoxStation.Properties.Appearance.Options.UseForeColor = True
        Me.ComboBoxStation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject5.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject5.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.Options.UseBackColor = True
        SerializableAppearanceObject5.Options.UseBorderColor = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        SerializableAppearanceObject6.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject6.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject6.Options.UseBorderColor = True
        SerializableAppearanceObject6.Options.UseForeColor = True
        SerializableAppearanceObject8.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject8.Options.UseBorderColor = True
        Me.ComboBoxStation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ComboBoxStation.Size = New System.Drawing.Size(117, 20)
        Me.ComboBoxStation.StyleController = Me.LayoutControl
        Me.ComboBoxStation.TabIndex = 21
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelControl11.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseBorderColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.Location = New System.Drawing.Point(247, 20)
        Me.LabelControl11.MaximumSize = New System.Drawing.Size(70, 19)
        Me.LabelControl11.MinimumSize = New System.Drawing.Size(70, 20)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(70, 20)
        Me.LabelControl11.StyleController = Me.LayoutControl
        Me.LabelControl11.TabIndex = 33
        Me.LabelControl11.Text = "SAT DB"
        '
        'LoadDB
        '
        Me.LoadDB.AllowFocus = False
        Me.LoadDB.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LoadDB.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.LoadDB.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadDB.Appearance.ForeColor = System.Drawing.Color.Snow
        Me.LoadDB.Appearance.Options.UseBackColor = True
        Me.LoadDB.Appearance.Options.UseBorderColor = True
        Me.LoadDB.Appearance.Options.UseFont = True
        Me.LoadDB.Appearance.Options.UseForeColor = True
        Me.LoadDB.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.LoadDB.AppearanceHovered.Options.UseBackColor = True
        Me.LoadDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadDB.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LoadDB.ImageOptions.Image = CType(resources.GetObject("LoadDB.ImageOptions.Image"), System.Drawing.Image)
        Me.LoadDB.Location = New System.Drawing.Point(318, 20)
        Me.LoadDB.MaximumSize = New System.Drawing.Size(22, 19)
        Me.LoadDB.MinimumSize = New System.Drawing.Size(22, 20)
        Me.LoadDB.Name = "LoadDB"
        Me.LoadDB.Size = New System.Drawing.Size(22, 20)
        Me.LoadDB.StyleController = Me.LayoutControl
        Me.LoadDB.TabIndex = 20
        Me.LoadDB.Text = "Load a Database"
        '
        'OpenDB
        '
        Me.OpenDB.AllowFocus = False
        Me.OpenDB.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.OpenDB.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.OpenDB.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDB.Appearance.ForeColor = System.Drawing.Color.Snow
        Me.OpenDB.Appearance.Options.UseBackColor = True
        Me.OpenDB.Appearance.Options.UseBorderColor = True
        Me.OpenDB.Appearance.Options.UseFont = True
        Me.OpenDB.Appearance.Options.UseForeColor = True
        Me.OpenDB.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.OpenDB.AppearanceHovered.Options.UseBackColor = True
        Me.OpenDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenDB.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.OpenDB.ImageOptions.Image = CType(resources.GetObject("OpenDB.ImageOptions.Image"), System.Drawing.Image)
        Me.OpenDB.Location = New System.Drawing.Point(341, 20)
        Me.OpenDB.MaximumSize = New System.Drawing.Size(22, 19)
        Me.OpenDB.MinimumSize = New System.Drawing.Size(22, 20)
        Me.OpenDB.Name = "OpenDB"
        Me.OpenDB.Size = New System.Drawing.Size(22, 20)
        Me.OpenDB.StyleController = Me.LayoutControl
        Me.OpenDB.TabIndex = 20
        Me.OpenDB.ToolTip = "Open Database Management"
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
        Me.LayoutControlGroupMain.AppearanceItemCaption.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroupMain.AppearanceItemCaption.Options.UseBackColor = True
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
        Me.LCGDynamics.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCISemiMajorAxis, Me.LCIID, Me.LCIApogee, Me.LCIPerigee, Me.LCIRightAscension, Me.LCIMeanAnomaly, Me.LCIEccentricity, Me.LCIPerigeeArg, Me.LCIRevolutionTime, Me.LCITrueAnomaly, Me.LCIInclination, Me.LCITrueAnomaly1, Me.LCIEpochDate, Me.LCIMinRange, Me.LCIOpenDB1, Me.LCIOpenDB, Me.LayoutControlItem1, Me.LCIComboStation, Me.LayoutControlGroup1})
        Me.LCGDynamics.Location = New System.Drawing.Point(0, 0)
        Me.LCGDynamics.Name = "LCGDynamics"
        Me.LCGDynamics.Size = New System.Drawing.Size(490, 190)
        Me.LCGDynamics.Text = "Satellite Dynamics"
        '
        'LCISemiMajorAxis
        '
        Me.LCISemiMajorAxis.Control = Me.SemiMajorAxis
        Me.LCISemiMajorAxis.CustomizationFormText = "Longitude"
        Me.LCISemiMajorAxis.Location = New System.Drawing.Point(0, 44)
        Me.LCISemiMajorAxis.Name = "LCISemiMajorAxis"
        Me.LCISemiMajorAxis.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISemiMajorAxis.Size = New System.Drawing.Size(121, 39)
        Me.LCISemiMajorAxis.Text = "Semi-Major Axis [km]"
        Me.LCISemiMajorAxis.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCISemiMajorAxis.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCISemiMajorAxis.TextSize = New System.Drawing.Size(100, 13)
        Me.LCISemiMajorAxis.TextToControlDistance = 2
        '
        'LCIID
        '
        Me.LCIID.Control = Me.ID
        Me.LCIID.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIID.CustomizationFormText = "Earth Station ID"
        Me.LCIID.Location = New System.Drawing.Point(0, 0)
        Me.LCIID.MinSize = New System.Drawing.Size(121, 39)
        Me.LCIID.Name = "LCIID"
        Me.LCIID.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 7, 2)
        Me.LCIID.Size = New System.Drawing.Size(121, 44)
        Me.LCIID.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIID.Text = "Satellite ID"
        Me.LCIID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIID.TextSize = New System.Drawing.Size(55, 13)
        '
        'LCIApogee
        '
        Me.LCIApogee.Control = Me.Apogee
        Me.LCIApogee.CustomizationFormText = "Apogee"
        Me.LCIApogee.Location = New System.Drawing.Point(121, 44)
        Me.LCIApogee.Name = "LCIApogee"
        Me.LCIApogee.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIApogee.Size = New System.Drawing.Size(121, 39)
        Me.LCIApogee.Text = "Apogee [km]"
        Me.LCIApogee.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIApogee.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIApogee.TextSize = New System.Drawing.Size(61, 13)
        Me.LCIApogee.TextToControlDistance = 2
        '
        'LCIPerigee
        '
        Me.LCIPerigee.Control = Me.Perigee
        Me.LCIPerigee.CustomizationFormText = "Perigee"
        Me.LCIPerigee.Location = New System.Drawing.Point(242, 44)
        Me.LCIPerigee.Name = "LCIPerigee"
        Me.LCIPerigee.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPerigee.Size = New System.Drawing.Size(121, 39)
        Me.LCIPerigee.Text = "Perigee [km]"
        Me.LCIPerigee.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIPerigee.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIPerigee.TextSize = New System.Drawing.Size(60, 13)
        Me.LCIPerigee.TextToControlDistance = 2
        '
        'LCIRightAscension
        '
        Me.LCIRightAscension.Control = Me.RightAscension
        Me.LCIRightAscension.CustomizationFormText = "Minimum Elevation"
        Me.LCIRightAscension.Location = New System.Drawing.Point(121, 83)
        Me.LCIRightAscension.Name = "LCIRightAscension"
        Me.LCIRightAscension.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRightAscension.Size = New System.Drawing.Size(121, 39)
        Me.LCIRightAscension.Text = "Right Ascension [deg]"
        Me.LCIRightAscension.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIRightAscension.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRightAscension.TextSize = New System.Drawing.Size(105, 13)
        Me.LCIRightAscension.TextToControlDistance = 2
        '
        'LCIMeanAnomaly
        '
        Me.LCIMeanAnomaly.Control = Me.MeanAnomaly
        Me.LCIMeanAnomaly.CustomizationFormText = "Mean Anomaly"
        Me.LCIMeanAnomaly.Location = New System.Drawing.Point(242, 122)
        Me.LCIMeanAnomaly.Name = "LCIMeanAnomaly"
        Me.LCIMeanAnomaly.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMeanAnomaly.Size = New System.Drawing.Size(121, 45)
        Me.LCIMeanAnomaly.Text = "Mean Anomaly [deg]"
        Me.LCIMeanAnomaly.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIMeanAnomaly.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMeanAnomaly.TextSize = New System.Drawing.Size(99, 13)
        Me.LCIMeanAnomaly.TextToControlDistance = 2
        '
        'LCIEccentricity
        '
        Me.LCIEccentricity.Control = Me.Eccentricity
        Me.LCIEccentricity.CustomizationFormText = "Latitude"
        Me.LCIEccentricity.Location = New System.Drawing.Point(363, 44)
        Me.LCIEccentricity.Name = "LCIEccentricity"
        Me.LCIEccentricity.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEccentricity.Size = New System.Drawing.Size(121, 39)
        Me.LCIEccentricity.Text = "Eccentricity"
        Me.LCIEccentricity.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIEccentricity.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEccentricity.TextSize = New System.Drawing.Size(55, 13)
        Me.LCIEccentricity.TextToControlDistance = 2
        '
        'LCIPerigeeArg
        '
        Me.LCIPerigeeArg.Control = Me.PerigeeArgument
        Me.LCIPerigeeArg.CustomizationFormText = "Perigee Arg."
        Me.LCIPerigeeArg.Location = New System.Drawing.Point(242, 83)
        Me.LCIPerigeeArg.Name = "LCIPerigeeArg"
        Me.LCIPerigeeArg.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPerigeeArg.Size = New System.Drawing.Size(121, 39)
        Me.LCIPerigeeArg.Text = "Perigee Arg. [deg]"
        Me.LCIPerigeeArg.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIPerigeeArg.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIPerigeeArg.TextSize = New System.Drawing.Size(89, 13)
        Me.LCIPerigeeArg.TextToControlDistance = 2
        '
        'LCIRevolutionTime
        '
        Me.LCIRevolutionTime.Control = Me.RevolutionTime
        Me.LCIRevolutionTime.CustomizationFormText = "Revolution Time"
        Me.LCIRevolutionTime.Enabled = False
        Me.LCIRevolutionTime.Location = New System.Drawing.Point(363, 83)
        Me.LCIRevolutionTime.Name = "LCIRevolutionTime"
        Me.LCIRevolutionTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRevolutionTime.Size = New System.Drawing.Size(121, 39)
        Me.LCIRevolutionTime.Text = "Revolution Time [min]"
        Me.LCIRevolutionTime.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIRevolutionTime.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRevolutionTime.TextSize = New System.Drawing.Size(103, 13)
        Me.LCIRevolutionTime.TextToControlDistance = 2
        '
        'LCITrueAnomaly
        '
        Me.LCITrueAnomaly.Control = Me.TrueAnomaly
        Me.LCITrueAnomaly.CustomizationFormText = "True Anomaly"
        Me.LCITrueAnomaly.Location = New System.Drawing.Point(363, 122)
        Me.LCITrueAnomaly.Name = "LCITrueAnomaly"
        Me.LCITrueAnomaly.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITrueAnomaly.Size = New System.Drawing.Size(121, 45)
        Me.LCITrueAnomaly.Text = "True Anomaly [deg]"
        Me.LCITrueAnomaly.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCITrueAnomaly.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITrueAnomaly.TextSize = New System.Drawing.Size(95, 13)
        Me.LCITrueAnomaly.TextToControlDistance = 2
        '
        'LCIInclination
        '
        Me.LCIInclination.Control = Me.Inclination
        Me.LCIInclination.CustomizationFormText = "Altitude"
        Me.LCIInclination.Location = New System.Drawing.Point(0, 83)
        Me.LCIInclination.Name = "LCIInclination"
        Me.LCIInclination.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInclination.Size = New System.Drawing.Size(121, 39)
        Me.LCIInclination.Text = "Inclination [deg]"
        Me.LCIInclination.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIInclination.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIInclination.TextSize = New System.Drawing.Size(78, 13)
        Me.LCIInclination.TextToControlDistance = 2
        '
        'LCITrueAnomaly1
        '
        Me.LCITrueAnomaly1.Control = Me.EpochTime
        Me.LCITrueAnomaly1.CustomizationFormText = "True Anomaly"
        Me.LCITrueAnomaly1.Location = New System.Drawing.Point(121, 122)
        Me.LCITrueAnomaly1.Name = "LCITrueAnomaly1"
        Me.LCITrueAnomaly1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITrueAnomaly1.Size = New System.Drawing.Size(121, 45)
        Me.LCITrueAnomaly1.Text = "Epoch Time"
        Me.LCITrueAnomaly1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCITrueAnomaly1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITrueAnomaly1.TextSize = New System.Drawing.Size(54, 13)
        Me.LCITrueAnomaly1.TextToControlDistance = 2
        '
        'LCIEpochDate
        '
        Me.LCIEpochDate.Control = Me.EpochDate
        Me.LCIEpochDate.Location = New System.Drawing.Point(0, 122)
        Me.LCIEpochDate.Name = "LCIEpochDate"
        Me.LCIEpochDate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEpochDate.Size = New System.Drawing.Size(121, 45)
        Me.LCIEpochDate.Text = "Epoch Date"
        Me.LCIEpochDate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochDate.TextSize = New System.Drawing.Size(55, 13)
        '
        'LCIMinRange
        '
        Me.LCIMinRange.Control = Me.MinimumRange
        Me.LCIMinRange.CustomizationFormText = "Latitude [deg]"
        Me.LCIMinRange.Location = New System.Drawing.Point(363, 0)
        Me.LCIMinRange.MinSize = New System.Drawing.Size(121, 39)
        Me.LCIMinRange.Name = "LCIMinRange"
        Me.LCIMinRange.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 7, 2)
        Me.LCIMinRange.Size = New System.Drawing.Size(121, 44)
        Me.LCIMinRange.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMinRange.Text = "Minimum Range [km]"
        Me.LCIMinRange.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIMinRange.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMinRange.TextSize = New System.Drawing.Size(98, 13)
        Me.LCIMinRange.TextToControlDistance = 2
        '
        'LCIOpenDB1
        '
        Me.LCIOpenDB1.Control = Me.OpenDB
        Me.LCIOpenDB1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIOpenDB1.CustomizationFormText = "LCIESDB"
        Me.LCIOpenDB1.Location = New System.Drawing.Point(337, 0)
        Me.LCIOpenDB1.MaxSize = New System.Drawing.Size(24, 20)
        Me.LCIOpenDB1.MinSize = New System.Drawing.Size(24, 20)
        Me.LCIOpenDB1.Name = "LCIOpenDB1"
        Me.LCIOpenDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 0, 2)
        Me.LCIOpenDB1.Size = New System.Drawing.Size(26, 22)
        Me.LCIOpenDB1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIOpenDB1.Text = "LCIESDB"
        Me.LCIOpenDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIOpenDB1.TextVisible = False
        '
        'LCIOpenDB
        '
        Me.LCIOpenDB.Control = Me.LoadDB
        Me.LCIOpenDB.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIOpenDB.CustomizationFormText = "LCIESDB"
        Me.LCIOpenDB.Location = New System.Drawing.Point(315, 0)
        Me.LCIOpenDB.MaxSize = New System.Drawing.Size(22, 20)
        Me.LCIOpenDB.MinSize = New System.Drawing.Size(22, 20)
        Me.LCIOpenDB.Name = "LCIOpenDB"
        Me.LCIOpenDB.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LCIOpenDB.Size = New System.Drawing.Size(22, 22)
        Me.LCIOpenDB.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIOpenDB.Text = "LCIESDB"
        Me.LCIOpenDB.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIOpenDB.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl11
        Me.LayoutControlItem1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(242, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 0, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(73, 22)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCIComboStation
        '
        Me.LCIComboStation.Control = Me.ComboBoxStation
        Me.LCIComboStation.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIComboStation.CustomizationFormText = "LCIComboStation"
        Me.LCIComboStation.Location = New System.Drawing.Point(242, 22)
        Me.LCIComboStation.MaxSize = New System.Drawing.Size(121, 22)
        Me.LCIComboStation.MinSize = New System.Drawing.Size(121, 22)
        Me.LCIComboStation.Name = "LCIComboStation"
        Me.LCIComboStation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCIComboStation.Size = New System.Drawing.Size(121, 22)
        Me.LCIComboStation.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIComboStation.Text = "Satellite from DB"
        Me.LCIComboStation.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIComboStation.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIComboStation.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIMLTAN, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(121, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(121, 44)
        '
        'LCIMLTAN
        '
        Me.LCIMLTAN.Control = Me.MLTAN
        Me.LCIMLTAN.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIMLTAN.CustomizationFormText = "Latitude [deg]"
        Me.LCIMLTAN.Location = New System.Drawing.Point(0, 22)
        Me.LCIMLTAN.MaxSize = New System.Drawing.Size(121, 0)
        Me.LCIMLTAN.MinSize = New System.Drawing.Size(121, 22)
        Me.LCIMLTAN.Name = "LCIMLTAN"
        Me.LCIMLTAN.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 0, 2)
        Me.LCIMLTAN.Size = New System.Drawing.Size(121, 22)
        Me.LCIMLTAN.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMLTAN.Text = "MLTAN"
        Me.LCIMLTAN.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIMLTAN.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIMLTAN.TextSize = New System.Drawing.Size(33, 13)
        Me.LCIMLTAN.TextToControlDistance = 2
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.SSObutton
        Me.LayoutControlItem2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(121, 22)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'SatDynSubForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 190)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinMaskColor = System.Drawing.Color.White
        Me.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.SlateGray
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "SatDynSubForm"
        Me.Text = "SatDynSubForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SemiMajorAxis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Apogee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perigee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightAscension.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeanAnomaly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eccentricity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerigeeArgument.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevolutionTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrueAnomaly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inclination.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimumRange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MLTAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxStation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISemiMajorAxis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIApogee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPerigee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRightAscension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMeanAnomaly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEccentricity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPerigeeArg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRevolutionTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITrueAnomaly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInclination, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITrueAnomaly1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMinRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIOpenDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIOpenDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIComboStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMLTAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroupMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SemiMajorAxis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Apogee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Perigee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RightAscension As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MeanAnomaly As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Eccentricity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PerigeeArgument As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RevolutionTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TrueAnomaly As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Inclination As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGDynamics As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCISemiMajorAxis As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIApogee As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPerigee As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRightAscension As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMeanAnomaly As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEccentricity As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPerigeeArg As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRevolutionTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITrueAnomaly As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIInclination As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EpochDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LCIEpochDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EpochTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCITrueAnomaly1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MinimumRange As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIMinRange As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MLTAN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SSObutton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMLTAN As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ComboBoxStation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LoadDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIOpenDB1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIOpenDB As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIComboStation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
End Class
