Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Partial Class DataBaseSatelliteForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataBaseSatelliteForm))
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ComboBoxStation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ModifyItem = New DevExpress.XtraEditors.SimpleButton()
        Me.AddItem = New DevExpress.XtraEditors.SimpleButton()
        Me.DeleteItem = New DevExpress.XtraEditors.SimpleButton()
        Me.CopyItem = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelStatusUpdate = New DevExpress.XtraEditors.LabelControl()
        Me.CleanDB = New DevExpress.XtraEditors.SimpleButton()
        Me.NewDB = New DevExpress.XtraEditors.SimpleButton()
        Me.CopyDB = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenDB = New DevExpress.XtraEditors.SimpleButton()
        Me.NumberLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LabelDB = New DevExpress.XtraEditors.LabelControl()
        Me.LabelDBStatus = New DevExpress.XtraEditors.LabelControl()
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
        Me.EpochDate = New DevExpress.XtraEditors.DateEdit()
        Me.CloseWindow = New DevExpress.XtraEditors.SimpleButton()
        Me.TLEButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGStation = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGLLA = New DevExpress.XtraLayout.LayoutControlGroup()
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
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGfirstrow = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIComboStation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGStationButton = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIModify = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAdd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDelete = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICopyStation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGDatabase = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIClean = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINew = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICopy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICopy1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIDBnumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIClean1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ComboBoxStation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGLLA, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGfirstrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIComboStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGStationButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIModify, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICopyStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDatabase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClean, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICopy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICopy1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDBnumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClean1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ComboBoxStation)
        Me.LayoutControl1.Controls.Add(Me.ModifyItem)
        Me.LayoutControl1.Controls.Add(Me.AddItem)
        Me.LayoutControl1.Controls.Add(Me.DeleteItem)
        Me.LayoutControl1.Controls.Add(Me.CopyItem)
        Me.LayoutControl1.Controls.Add(Me.LabelStatusUpdate)
        Me.LayoutControl1.Controls.Add(Me.CleanDB)
        Me.LayoutControl1.Controls.Add(Me.NewDB)
        Me.LayoutControl1.Controls.Add(Me.CopyDB)
        Me.LayoutControl1.Controls.Add(Me.OpenDB)
        Me.LayoutControl1.Controls.Add(Me.NumberLabel)
        Me.LayoutControl1.Controls.Add(Me.LabelDB)
        Me.LayoutControl1.Controls.Add(Me.LabelDBStatus)
        Me.LayoutControl1.Controls.Add(Me.SemiMajorAxis)
        Me.LayoutControl1.Controls.Add(Me.ID)
        Me.LayoutControl1.Controls.Add(Me.Apogee)
        Me.LayoutControl1.Controls.Add(Me.Perigee)
        Me.LayoutControl1.Controls.Add(Me.RightAscension)
        Me.LayoutControl1.Controls.Add(Me.MeanAnomaly)
        Me.LayoutControl1.Controls.Add(Me.Eccentricity)
        Me.LayoutControl1.Controls.Add(Me.PerigeeArgument)
        Me.LayoutControl1.Controls.Add(Me.RevolutionTime)
        Me.LayoutControl1.Controls.Add(Me.TrueAnomaly)
        Me.LayoutControl1.Controls.Add(Me.Inclination)
        Me.LayoutControl1.Controls.Add(Me.EpochTime)
        Me.LayoutControl1.Controls.Add(Me.EpochDate)
        Me.LayoutControl1.Controls.Add(Me.CloseWindow)
        Me.LayoutControl1.Controls.Add(Me.TLEButton)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(742, 24, 450, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(751, 346)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ComboBoxStation
        '
        Me.ComboBoxStation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBoxStation.Location = New System.Drawing.Point(277, 7)
        Me.ComboBoxStation.Name = "ComboBoxStation"
        Me.ComboBoxStation.Properties.AllowFocused = False
        Me.ComboBoxStation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ComboBoxStation.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ComboBoxStation.Properties.Appearance.Options.UseBorderColor = True
        Me.ComboBoxStation.Properties.Appearance.Options.UseForeColor = True
        Me.ComboBoxStation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject13.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject13.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject13.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject13.Options.UseBackColor = True
        SerializableAppearanceObject13.Options.UseBorderColor = True
        SerializableAppearanceObject13.Options.UseForeColor = True
        Me.ComboBoxStation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ComboBoxStation.Size = New System.Drawing.Size(467, 20)
        Me.ComboBoxStation.StyleController = Me.LayoutControl1
        Me.ComboBoxStation.TabIndex = 21
        '
        'ModifyItem
        '
        Me.ModifyItem.AllowFocus = False
        Me.ModifyItem.Appearance.BackColor = System.Drawing.Color.White
        Me.ModifyItem.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ModifyItem.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifyItem.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ModifyItem.Appearance.Options.UseBackColor = True
        Me.ModifyItem.Appearance.Options.UseBorderColor = True
        Me.ModifyItem.Appearance.Options.UseFont = True
        Me.ModifyItem.Appearance.Options.UseForeColor = True
        Me.ModifyItem.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ModifyItem.AppearanceDisabled.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.ModifyItem.AppearanceDisabled.Options.UseBackColor = True
        Me.ModifyItem.AppearanceDisabled.Options.UseBorderColor = True
        Me.ModifyItem.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.ModifyItem.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ModifyItem.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ModifyItem.AppearanceHovered.Options.UseBackColor = True
        Me.ModifyItem.AppearanceHovered.Options.UseBorderColor = True
        Me.ModifyItem.AppearanceHovered.Options.UseForeColor = True
        Me.ModifyItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ModifyItem.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ModifyItem.ImageOptions.Image = CType(resources.GetObject("ModifyItem.ImageOptions.Image"), System.Drawing.Image)
        Me.ModifyItem.Location = New System.Drawing.Point(274, 278)
        Me.ModifyItem.Name = "ModifyItem"
        Me.ModifyItem.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ModifyItem.Size = New System.Drawing.Size(234, 38)
        Me.ModifyItem.StyleController = Me.LayoutControl1
        Me.ModifyItem.TabIndex = 20
        Me.ModifyItem.Text = "Modify Sataaaaa"
        '
        'AddItem
        '
        Me.AddItem.AllowFocus = False
        Me.AddItem.Appearance.BackColor = System.Drawing.Color.White
        Me.AddItem.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AddItem.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddItem.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.AddItem.Appearance.Options.UseBackColor = True
        Me.AddItem.Appearance.Options.UseBorderColor = True
        Me.AddItem.Appearance.Options.UseFont = True
        Me.AddItem.Appearance.Options.UseForeColor = True
        Me.AddItem.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AddItem.AppearanceDisabled.Options.UseBackColor = True
        Me.AddItem.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.AddItem.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.AddItem.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AddItem.AppearanceHovered.Options.UseBackColor = True
        Me.AddItem.AppearanceHovered.Options.UseBorderColor = True
        Me.AddItem.AppearanceHovered.Options.UseForeColor = True
        Me.AddItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddItem.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AddItem.ImageOptions.Image = CType(resources.GetObject("AddItem.ImageOptions.Image"), System.Drawing.Image)
        Me.AddItem.Location = New System.Drawing.Point(274, 236)
        Me.AddItem.Name = "AddItem"
        Me.AddItem.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AddItem.Size = New System.Drawing.Size(234, 38)
        Me.AddItem.StyleController = Me.LayoutControl1
        Me.AddItem.TabIndex = 20
        Me.AddItem.Text = "Add Satellite"
        '
        'DeleteItem
        '
        Me.DeleteItem.AllowFocus = False
        Me.DeleteItem.Appearance.BackColor = System.Drawing.Color.White
        Me.DeleteItem.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DeleteItem.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteItem.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.DeleteItem.Appearance.Options.UseBackColor = True
        Me.DeleteItem.Appearance.Options.UseBorderColor = True
        Me.DeleteItem.Appearance.Options.UseFont = True
        Me.DeleteItem.Appearance.Options.UseForeColor = True
        Me.DeleteItem.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeleteItem.AppearanceDisabled.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.DeleteItem.AppearanceDisabled.Options.UseBackColor = True
        Me.DeleteItem.AppearanceDisabled.Options.UseBorderColor = True
        Me.DeleteItem.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.DeleteItem.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.DeleteItem.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DeleteItem.AppearanceHovered.Options.UseBackColor = True
        Me.DeleteItem.AppearanceHovered.Options.UseBorderColor = True
        Me.DeleteItem.AppearanceHovered.Options.UseForeColor = True
        Me.DeleteItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteItem.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.DeleteItem.ImageOptions.Image = CType(resources.GetObject("DeleteItem.ImageOptions.Image"), System.Drawing.Image)
        Me.DeleteItem.Location = New System.Drawing.Point(512, 236)
        Me.DeleteItem.Name = "DeleteItem"
        Me.DeleteItem.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.DeleteItem.Size = New System.Drawing.Size(235, 38)
        Me.DeleteItem.StyleController = Me.LayoutControl1
        Me.DeleteItem.TabIndex = 20
        Me.DeleteItem.Text = "Delete Satellite"
        '
        'CopyItem
        '
        Me.CopyItem.AllowFocus = False
        Me.CopyItem.Appearance.BackColor = System.Drawing.Color.White
        Me.CopyItem.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CopyItem.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyItem.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CopyItem.Appearance.Options.UseBackColor = True
        Me.CopyItem.Appearance.Options.UseBorderColor = True
        Me.CopyItem.Appearance.Options.UseFont = True
        Me.CopyItem.Appearance.Options.UseForeColor = True
        Me.CopyItem.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CopyItem.AppearanceDisabled.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.CopyItem.AppearanceDisabled.Options.UseBackColor = True
        Me.CopyItem.AppearanceDisabled.Options.UseBorderColor = True
        Me.CopyItem.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.CopyItem.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CopyItem.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CopyItem.AppearanceHovered.Options.UseBackColor = True
        Me.CopyItem.AppearanceHovered.Options.UseBorderColor = True
        Me.CopyItem.AppearanceHovered.Options.UseForeColor = True
        Me.CopyItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CopyItem.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CopyItem.ImageOptions.Image = CType(resources.GetObject("CopyItem.ImageOptions.Image"), System.Drawing.Image)
        Me.CopyItem.Location = New System.Drawing.Point(512, 278)
        Me.CopyItem.Name = "CopyItem"
        Me.CopyItem.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.CopyItem.Size = New System.Drawing.Size(235, 38)
        Me.CopyItem.StyleController = Me.LayoutControl1
        Me.CopyItem.TabIndex = 20
        Me.CopyItem.Text = "Copy Satellite"
        '
        'LabelStatusUpdate
        '
        Me.LabelStatusUpdate.Appearance.Font = New System.Drawing.Font("Tahoma", 6.25!)
        Me.LabelStatusUpdate.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelStatusUpdate.Appearance.Options.UseFont = True
        Me.LabelStatusUpdate.Appearance.Options.UseForeColor = True
        Me.LabelStatusUpdate.Appearance.Options.UseTextOptions = True
        Me.LabelStatusUpdate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelStatusUpdate.Location = New System.Drawing.Point(277, 206)
        Me.LabelStatusUpdate.MinimumSize = New System.Drawing.Size(467, 0)
        Me.LabelStatusUpdate.Name = "LabelStatusUpdate"
        Me.LabelStatusUpdate.Size = New System.Drawing.Size(467, 10)
        Me.LabelStatusUpdate.StyleController = Me.LayoutControl1
        Me.LabelStatusUpdate.TabIndex = 24
        Me.LabelStatusUpdate.Text = "LabelControl1"
        '
        'CleanDB
        '
        Me.CleanDB.AllowFocus = False
        Me.CleanDB.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.CleanDB.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CleanDB.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanDB.Appearance.ForeColor = System.Drawing.Color.White
        Me.CleanDB.Appearance.Options.UseBackColor = True
        Me.CleanDB.Appearance.Options.UseBorderColor = True
        Me.CleanDB.Appearance.Options.UseFont = True
        Me.CleanDB.Appearance.Options.UseForeColor = True
        Me.CleanDB.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CleanDB.AppearanceDisabled.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.CleanDB.AppearanceDisabled.Options.UseBackColor = True
        Me.CleanDB.AppearanceDisabled.Options.UseBorderColor = True
        Me.CleanDB.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.CleanDB.AppearanceHovered.Options.UseBackColor = True
        Me.CleanDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CleanDB.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CleanDB.ImageOptions.Image = CType(resources.GetObject("CleanDB.ImageOptions.Image"), System.Drawing.Image)
        Me.CleanDB.Location = New System.Drawing.Point(4, 203)
        Me.CleanDB.Name = "CleanDB"
        Me.CleanDB.Size = New System.Drawing.Size(256, 38)
        Me.CleanDB.StyleController = Me.LayoutControl1
        Me.CleanDB.TabIndex = 20
        Me.CleanDB.Text = "Delete Database"
        '
        'NewDB
        '
        Me.NewDB.AllowFocus = False
        Me.NewDB.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.NewDB.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.NewDB.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewDB.Appearance.ForeColor = System.Drawing.Color.White
        Me.NewDB.Appearance.Options.UseBackColor = True
        Me.NewDB.Appearance.Options.UseBorderColor = True
        Me.NewDB.Appearance.Options.UseFont = True
        Me.NewDB.Appearance.Options.UseForeColor = True
        Me.NewDB.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.NewDB.AppearanceHovered.Options.UseBackColor = True
        Me.NewDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NewDB.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.NewDB.ImageOptions.Image = CType(resources.GetObject("NewDB.ImageOptions.Image"), System.Drawing.Image)
        Me.NewDB.Location = New System.Drawing.Point(4, 119)
        Me.NewDB.Name = "NewDB"
        Me.NewDB.Size = New System.Drawing.Size(256, 38)
        Me.NewDB.StyleController = Me.LayoutControl1
        Me.NewDB.TabIndex = 20
        Me.NewDB.Text = "New Database"
        '
        'CopyDB
        '
        Me.CopyDB.AllowFocus = False
        Me.CopyDB.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.CopyDB.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CopyDB.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyDB.Appearance.ForeColor = System.Drawing.Color.White
        Me.CopyDB.Appearance.Options.UseBackColor = True
        Me.CopyDB.Appearance.Options.UseBorderColor = True
        Me.CopyDB.Appearance.Options.UseFont = True
        Me.CopyDB.Appearance.Options.UseForeColor = True
        Me.CopyDB.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CopyDB.AppearanceDisabled.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.CopyDB.AppearanceDisabled.Options.UseBackColor = True
        Me.CopyDB.AppearanceDisabled.Options.UseBorderColor = True
        Me.CopyDB.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.CopyDB.AppearanceHovered.Options.UseBackColor = True
        Me.CopyDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CopyDB.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CopyDB.ImageOptions.Image = CType(resources.GetObject("CopyDB.ImageOptions.Image"), System.Drawing.Image)
        Me.CopyDB.Location = New System.Drawing.Point(4, 161)
        Me.CopyDB.Name = "CopyDB"
        Me.CopyDB.Size = New System.Drawing.Size(256, 38)
        Me.CopyDB.StyleController = Me.LayoutControl1
        Me.CopyDB.TabIndex = 20
        Me.CopyDB.Text = "Copy Database"
        '
        'OpenDB
        '
        Me.OpenDB.AllowFocus = False
        Me.OpenDB.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.OpenDB.Appearance.BorderColor = System.Drawing.Color.Transparent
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
        Me.OpenDB.ImageOptions.Image = CType(resources.GetObject("OpenDB.ImageOptions.Image"), System.Drawing.Image)
        Me.OpenDB.Location = New System.Drawing.Point(4, 4)
        Me.OpenDB.Name = "OpenDB"
        Me.OpenDB.Size = New System.Drawing.Size(256, 38)
        Me.OpenDB.StyleController = Me.LayoutControl1
        Me.OpenDB.TabIndex = 20
        Me.OpenDB.Text = "Open Database"
        '
        'NumberLabel
        '
        Me.NumberLabel.Location = New System.Drawing.Point(204, 49)
        Me.NumberLabel.Name = "NumberLabel"
        Me.NumberLabel.Size = New System.Drawing.Size(21, 13)
        Me.NumberLabel.StyleController = Me.LayoutControl1
        Me.NumberLabel.TabIndex = 22
        Me.NumberLabel.Text = "NNN"
        '
        'LabelDB
        '
        Me.LabelDB.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelDB.Appearance.Options.UseForeColor = True
        Me.LabelDB.Location = New System.Drawing.Point(7, 49)
        Me.LabelDB.MaximumSize = New System.Drawing.Size(130, 0)
        Me.LabelDB.MinimumSize = New System.Drawing.Size(130, 0)
        Me.LabelDB.Name = "LabelDB"
        Me.LabelDB.Size = New System.Drawing.Size(130, 13)
        Me.LabelDB.StyleController = Me.LayoutControl1
        Me.LabelDB.TabIndex = 23
        Me.LabelDB.Text = "LabelControl1"
        '
        'LabelDBStatus
        '
        Me.LabelDBStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 6.25!)
        Me.LabelDBStatus.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelDBStatus.Appearance.Options.UseFont = True
        Me.LabelDBStatus.Appearance.Options.UseForeColor = True
        Me.LabelDBStatus.Appearance.Options.UseTextOptions = True
        Me.LabelDBStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelDBStatus.Location = New System.Drawing.Point(7, 72)
        Me.LabelDBStatus.MinimumSize = New System.Drawing.Size(250, 0)
        Me.LabelDBStatus.Name = "LabelDBStatus"
        Me.LabelDBStatus.Size = New System.Drawing.Size(250, 10)
        Me.LabelDBStatus.StyleController = Me.LayoutControl1
        Me.LabelDBStatus.TabIndex = 24
        Me.LabelDBStatus.Text = "LabelControl1"
        '
        'SemiMajorAxis
        '
        Me.SemiMajorAxis.Location = New System.Drawing.Point(274, 98)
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
        Me.SemiMajorAxis.Size = New System.Drawing.Size(116, 20)
        Me.SemiMajorAxis.StyleController = Me.LayoutControl1
        Me.SemiMajorAxis.TabIndex = 19
        '
        'ID
        '
        Me.ID.Location = New System.Drawing.Point(394, 59)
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
        Me.ID.Size = New System.Drawing.Size(233, 20)
        Me.ID.StyleController = Me.LayoutControl1
        Me.ID.TabIndex = 18
        '
        'Apogee
        '
        Me.Apogee.Location = New System.Drawing.Point(394, 98)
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
        Me.Apogee.Size = New System.Drawing.Size(114, 20)
        Me.Apogee.StyleController = Me.LayoutControl1
        Me.Apogee.TabIndex = 23
        '
        'Perigee
        '
        Me.Perigee.Location = New System.Drawing.Point(512, 98)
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
        Me.Perigee.Size = New System.Drawing.Size(115, 20)
        Me.Perigee.StyleController = Me.LayoutControl1
        Me.Perigee.TabIndex = 24
        '
        'RightAscension
        '
        Me.RightAscension.Location = New System.Drawing.Point(394, 137)
        Me.RightAscension.Name = "RightAscension"
        Me.RightAscension.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RightAscension.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RightAscension.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RightAscension.Properties.Appearance.Options.UseBackColor = True
        Me.RightAscension.Properties.Appearance.Options.UseBorderColor = True
        Me.RightAscension.Properties.Appearance.Options.UseForeColor = True
        Me.RightAscension.Properties.Appearance.Options.UseTextOptions = True
        Me.RightAscension.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RightAscension.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RightAscension.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.RightAscension.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.RightAscension.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.RightAscension.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RightAscension.Size = New System.Drawing.Size(114, 20)
        Me.RightAscension.StyleController = Me.LayoutControl1
        Me.RightAscension.TabIndex = 17
        '
        'MeanAnomaly
        '
        Me.MeanAnomaly.Location = New System.Drawing.Point(512, 176)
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
        Me.MeanAnomaly.Size = New System.Drawing.Size(115, 20)
        Me.MeanAnomaly.StyleController = Me.LayoutControl1
        Me.MeanAnomaly.TabIndex = 30
        '
        'Eccentricity
        '
        Me.Eccentricity.Location = New System.Drawing.Point(631, 98)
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
        Me.Eccentricity.Size = New System.Drawing.Size(116, 20)
        Me.Eccentricity.StyleController = Me.LayoutControl1
        Me.Eccentricity.TabIndex = 20
        '
        'PerigeeArgument
        '
        Me.PerigeeArgument.Location = New System.Drawing.Point(512, 137)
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
        Me.PerigeeArgument.Size = New System.Drawing.Size(115, 20)
        Me.PerigeeArgument.StyleController = Me.LayoutControl1
        Me.PerigeeArgument.TabIndex = 27
        '
        'RevolutionTime
        '
        Me.RevolutionTime.Enabled = False
        Me.RevolutionTime.Location = New System.Drawing.Point(631, 137)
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
        Me.RevolutionTime.Size = New System.Drawing.Size(116, 20)
        Me.RevolutionTime.StyleController = Me.LayoutControl1
        Me.RevolutionTime.TabIndex = 28
        '
        'TrueAnomaly
        '
        Me.TrueAnomaly.Location = New System.Drawing.Point(631, 176)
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
        Me.TrueAnomaly.Size = New System.Drawing.Size(116, 20)
        Me.TrueAnomaly.StyleController = Me.LayoutControl1
        Me.TrueAnomaly.TabIndex = 29
        '
        'Inclination
        '
        Me.Inclination.Location = New System.Drawing.Point(274, 137)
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
        Me.Inclination.Size = New System.Drawing.Size(116, 20)
        Me.Inclination.StyleController = Me.LayoutControl1
        Me.Inclination.TabIndex = 21
        '
        'EpochTime
        '
        Me.EpochTime.Location = New System.Drawing.Point(394, 176)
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
        Me.EpochTime.Size = New System.Drawing.Size(114, 20)
        Me.EpochTime.StyleController = Me.LayoutControl1
        Me.EpochTime.TabIndex = 29
        '
        'EpochDate
        '
        Me.EpochDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EpochDate.EditValue = Nothing
        Me.EpochDate.Location = New System.Drawing.Point(274, 176)
        Me.EpochDate.Name = "EpochDate"
        Me.EpochDate.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochDate.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject9.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject9.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject9.Options.UseBackColor = True
        SerializableAppearanceObject9.Options.UseBorderColor = True
        Me.EpochDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.EpochDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EpochDate.Size = New System.Drawing.Size(116, 20)
        Me.EpochDate.StyleController = Me.LayoutControl1
        Me.EpochDate.TabIndex = 32
        '
        'CloseWindow
        '
        Me.CloseWindow.AllowFocus = False
        Me.CloseWindow.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CloseWindow.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CloseWindow.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CloseWindow.Appearance.ForeColor = System.Drawing.Color.White
        Me.CloseWindow.Appearance.Options.UseBackColor = True
        Me.CloseWindow.Appearance.Options.UseBorderColor = True
        Me.CloseWindow.Appearance.Options.UseFont = True
        Me.CloseWindow.Appearance.Options.UseForeColor = True
        Me.CloseWindow.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.CloseWindow.AppearanceHovered.Options.UseBackColor = True
        Me.CloseWindow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWindow.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CloseWindow.ImageOptions.Image = CType(resources.GetObject("CloseWindow.ImageOptions.Image"), System.Drawing.Image)
        Me.CloseWindow.Location = New System.Drawing.Point(4, 320)
        Me.CloseWindow.Name = "CloseWindow"
        Me.CloseWindow.Size = New System.Drawing.Size(743, 22)
        Me.CloseWindow.StyleController = Me.LayoutControl1
        Me.CloseWindow.TabIndex = 5
        Me.CloseWindow.Text = "CLOSE"
        '
        'TLEButton
        '
        Me.TLEButton.AllowFocus = False
        Me.TLEButton.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TLEButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.TLEButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLEButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.TLEButton.Appearance.Options.UseBackColor = True
        Me.TLEButton.Appearance.Options.UseBorderColor = True
        Me.TLEButton.Appearance.Options.UseFont = True
        Me.TLEButton.Appearance.Options.UseForeColor = True
        Me.TLEButton.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TLEButton.AppearanceDisabled.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.TLEButton.AppearanceDisabled.Options.UseBackColor = True
        Me.TLEButton.AppearanceDisabled.Options.UseBorderColor = True
        Me.TLEButton.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.TLEButton.AppearanceHovered.Options.UseBackColor = True
        Me.TLEButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TLEButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.TLEButton.ImageOptions.Image = CType(resources.GetObject("TLEButton.ImageOptions.Image"), System.Drawing.Image)
        Me.TLEButton.Location = New System.Drawing.Point(4, 278)
        Me.TLEButton.Name = "TLEButton"
        Me.TLEButton.Size = New System.Drawing.Size(256, 38)
        Me.TLEButton.StyleController = Me.LayoutControl1
        Me.TLEButton.TabIndex = 20
        Me.TLEButton.Text = "Add Satellites from " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Two-Line Elements File"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGStation, Me.EmptySpaceItem2, Me.LCGDatabase, Me.LCIClose})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(751, 346)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGStation
        '
        Me.LCGStation.CustomizationFormText = "Dynamics Settings"
        Me.LCGStation.GroupBordersVisible = False
        Me.LCGStation.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGLLA, Me.LCGfirstrow, Me.LCGStationButton, Me.LayoutControlItem1, Me.EmptySpaceItem3})
        Me.LCGStation.Location = New System.Drawing.Point(270, 0)
        Me.LCGStation.Name = "LCGStation"
        Me.LCGStation.OptionsItemText.TextToControlDistance = 2
        Me.LCGStation.Size = New System.Drawing.Size(477, 316)
        Me.LCGStation.Text = "Dynamics Settings"
        '
        'LCGLLA
        '
        Me.LCGLLA.CustomizationFormText = "LCGLLA"
        Me.LCGLLA.GroupBordersVisible = False
        Me.LCGLLA.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCISemiMajorAxis, Me.LCIID, Me.LCIApogee, Me.LCIPerigee, Me.LCIRightAscension, Me.LCIMeanAnomaly, Me.LCIEccentricity, Me.LCIPerigeeArg, Me.LCIRevolutionTime, Me.LCITrueAnomaly, Me.LCIInclination, Me.LCITrueAnomaly1, Me.LCIEpochDate, Me.EmptySpaceItem5, Me.EmptySpaceItem6})
        Me.LCGLLA.Location = New System.Drawing.Point(0, 40)
        Me.LCGLLA.Name = "LCGLLA"
        Me.LCGLLA.OptionsItemText.TextToControlDistance = 2
        Me.LCGLLA.Size = New System.Drawing.Size(477, 159)
        Me.LCGLLA.TextVisible = False
        '
        'LCISemiMajorAxis
        '
        Me.LCISemiMajorAxis.Control = Me.SemiMajorAxis
        Me.LCISemiMajorAxis.CustomizationFormText = "Longitude"
        Me.LCISemiMajorAxis.Location = New System.Drawing.Point(0, 39)
        Me.LCISemiMajorAxis.Name = "LCISemiMajorAxis"
        Me.LCISemiMajorAxis.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISemiMajorAxis.Size = New System.Drawing.Size(120, 39)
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
        Me.LCIID.Location = New System.Drawing.Point(120, 0)
        Me.LCIID.Name = "LCIID"
        Me.LCIID.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIID.Size = New System.Drawing.Size(237, 39)
        Me.LCIID.Text = "Satellite ID"
        Me.LCIID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIID.TextSize = New System.Drawing.Size(55, 13)
        '
        'LCIApogee
        '
        Me.LCIApogee.Control = Me.Apogee
        Me.LCIApogee.CustomizationFormText = "Apogee"
        Me.LCIApogee.Location = New System.Drawing.Point(120, 39)
        Me.LCIApogee.Name = "LCIApogee"
        Me.LCIApogee.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIApogee.Size = New System.Drawing.Size(118, 39)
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
        Me.LCIPerigee.Location = New System.Drawing.Point(238, 39)
        Me.LCIPerigee.Name = "LCIPerigee"
        Me.LCIPerigee.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPerigee.Size = New System.Drawing.Size(119, 39)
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
        Me.LCIRightAscension.Location = New System.Drawing.Point(120, 78)
        Me.LCIRightAscension.Name = "LCIRightAscension"
        Me.LCIRightAscension.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRightAscension.Size = New System.Drawing.Size(118, 39)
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
        Me.LCIMeanAnomaly.Location = New System.Drawing.Point(238, 117)
        Me.LCIMeanAnomaly.Name = "LCIMeanAnomaly"
        Me.LCIMeanAnomaly.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMeanAnomaly.Size = New System.Drawing.Size(119, 42)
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
        Me.LCIEccentricity.Location = New System.Drawing.Point(357, 39)
        Me.LCIEccentricity.Name = "LCIEccentricity"
        Me.LCIEccentricity.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEccentricity.Size = New System.Drawing.Size(120, 39)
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
        Me.LCIPerigeeArg.Location = New System.Drawing.Point(238, 78)
        Me.LCIPerigeeArg.Name = "LCIPerigeeArg"
        Me.LCIPerigeeArg.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPerigeeArg.Size = New System.Drawing.Size(119, 39)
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
        Me.LCIRevolutionTime.Location = New System.Drawing.Point(357, 78)
        Me.LCIRevolutionTime.Name = "LCIRevolutionTime"
        Me.LCIRevolutionTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRevolutionTime.Size = New System.Drawing.Size(120, 39)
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
        Me.LCITrueAnomaly.Location = New System.Drawing.Point(357, 117)
        Me.LCITrueAnomaly.Name = "LCITrueAnomaly"
        Me.LCITrueAnomaly.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITrueAnomaly.Size = New System.Drawing.Size(120, 42)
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
        Me.LCIInclination.Location = New System.Drawing.Point(0, 78)
        Me.LCIInclination.Name = "LCIInclination"
        Me.LCIInclination.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInclination.Size = New System.Drawing.Size(120, 39)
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
        Me.LCITrueAnomaly1.Location = New System.Drawing.Point(120, 117)
        Me.LCITrueAnomaly1.Name = "LCITrueAnomaly1"
        Me.LCITrueAnomaly1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITrueAnomaly1.Size = New System.Drawing.Size(118, 42)
        Me.LCITrueAnomaly1.Text = "Epoch Time"
        Me.LCITrueAnomaly1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCITrueAnomaly1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITrueAnomaly1.TextSize = New System.Drawing.Size(54, 13)
        Me.LCITrueAnomaly1.TextToControlDistance = 2
        '
        'LCIEpochDate
        '
        Me.LCIEpochDate.Control = Me.EpochDate
        Me.LCIEpochDate.CustomizationFormText = "Epoch Date"
        Me.LCIEpochDate.Location = New System.Drawing.Point(0, 117)
        Me.LCIEpochDate.MinSize = New System.Drawing.Size(59, 42)
        Me.LCIEpochDate.Name = "LCIEpochDate"
        Me.LCIEpochDate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEpochDate.Size = New System.Drawing.Size(120, 42)
        Me.LCIEpochDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEpochDate.Text = "Epoch Date"
        Me.LCIEpochDate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochDate.TextSize = New System.Drawing.Size(55, 13)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(357, 0)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(120, 39)
        Me.EmptySpaceItem5.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(120, 39)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGfirstrow
        '
        Me.LCGfirstrow.CustomizationFormText = "LCGfirstrow"
        Me.LCGfirstrow.GroupBordersVisible = False
        Me.LCGfirstrow.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIComboStation, Me.EmptySpaceItem4})
        Me.LCGfirstrow.Location = New System.Drawing.Point(0, 0)
        Me.LCGfirstrow.Name = "LCGfirstrow"
        Me.LCGfirstrow.OptionsItemText.TextToControlDistance = 5
        Me.LCGfirstrow.Size = New System.Drawing.Size(477, 40)
        Me.LCGfirstrow.TextVisible = False
        '
        'LCIComboStation
        '
        Me.LCIComboStation.Control = Me.ComboBoxStation
        Me.LCIComboStation.CustomizationFormText = "LCIComboStation"
        Me.LCIComboStation.Location = New System.Drawing.Point(0, 0)
        Me.LCIComboStation.Name = "LCIComboStation"
        Me.LCIComboStation.Size = New System.Drawing.Size(477, 30)
        Me.LCIComboStation.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIComboStation.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 30)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(0, 10)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(110, 10)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(477, 10)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGStationButton
        '
        Me.LCGStationButton.CustomizationFormText = "LCGStationButton"
        Me.LCGStationButton.GroupBordersVisible = False
        Me.LCGStationButton.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIModify, Me.LCIAdd, Me.LCIDelete, Me.LCICopyStation})
        Me.LCGStationButton.Location = New System.Drawing.Point(0, 232)
        Me.LCGStationButton.Name = "LCGStationButton"
        Me.LCGStationButton.OptionsItemText.TextToControlDistance = 5
        Me.LCGStationButton.Size = New System.Drawing.Size(477, 84)
        '
        'LCIModify
        '
        Me.LCIModify.Control = Me.ModifyItem
        Me.LCIModify.CustomizationFormText = "LCIESDB"
        Me.LCIModify.Location = New System.Drawing.Point(0, 42)
        Me.LCIModify.Name = "LCIModify"
        Me.LCIModify.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIModify.Size = New System.Drawing.Size(238, 42)
        Me.LCIModify.Text = "LCIESDB"
        Me.LCIModify.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIModify.TextVisible = False
        '
        'LCIAdd
        '
        Me.LCIAdd.Control = Me.AddItem
        Me.LCIAdd.CustomizationFormText = "LCIESDB"
        Me.LCIAdd.Location = New System.Drawing.Point(0, 0)
        Me.LCIAdd.Name = "LCIAdd"
        Me.LCIAdd.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAdd.Size = New System.Drawing.Size(238, 42)
        Me.LCIAdd.Text = "LCIESDB"
        Me.LCIAdd.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAdd.TextVisible = False
        '
        'LCIDelete
        '
        Me.LCIDelete.Control = Me.DeleteItem
        Me.LCIDelete.CustomizationFormText = "LCIESDB"
        Me.LCIDelete.Location = New System.Drawing.Point(238, 0)
        Me.LCIDelete.Name = "LCIDelete"
        Me.LCIDelete.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDelete.Size = New System.Drawing.Size(239, 42)
        Me.LCIDelete.Text = "LCIESDB"
        Me.LCIDelete.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIDelete.TextVisible = False
        '
        'LCICopyStation
        '
        Me.LCICopyStation.Control = Me.CopyItem
        Me.LCICopyStation.CustomizationFormText = "LCIESDB"
        Me.LCICopyStation.Location = New System.Drawing.Point(238, 42)
        Me.LCICopyStation.Name = "LCICopyStation"
        Me.LCICopyStation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICopyStation.Size = New System.Drawing.Size(239, 42)
        Me.LCICopyStation.Text = "LCIESDB"
        Me.LCICopyStation.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICopyStation.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelStatusUpdate
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 199)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(477, 20)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 219)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(477, 13)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(260, 0)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(10, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(10, 30)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(10, 316)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGDatabase
        '
        Me.LCGDatabase.CustomizationFormText = "LCGDatabase"
        Me.LCGDatabase.GroupBordersVisible = False
        Me.LCGDatabase.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIClean, Me.LCINew, Me.LCICopy, Me.LCICopy1, Me.EmptySpaceItem1, Me.LCIDBnumber, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.EmptySpaceItem7, Me.LCIClean1})
        Me.LCGDatabase.Location = New System.Drawing.Point(0, 0)
        Me.LCGDatabase.Name = "LCGDatabase"
        Me.LCGDatabase.OptionsItemText.TextToControlDistance = 5
        Me.LCGDatabase.Size = New System.Drawing.Size(260, 316)
        '
        'LCIClean
        '
        Me.LCIClean.Control = Me.CleanDB
        Me.LCIClean.CustomizationFormText = "LCIESDB"
        Me.LCIClean.Location = New System.Drawing.Point(0, 199)
        Me.LCIClean.Name = "LCIClean"
        Me.LCIClean.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClean.Size = New System.Drawing.Size(260, 42)
        Me.LCIClean.Text = "LCIESDB"
        Me.LCIClean.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClean.TextVisible = False
        '
        'LCINew
        '
        Me.LCINew.Control = Me.NewDB
        Me.LCINew.CustomizationFormText = "LCIESDB"
        Me.LCINew.Location = New System.Drawing.Point(0, 115)
        Me.LCINew.Name = "LCINew"
        Me.LCINew.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCINew.Size = New System.Drawing.Size(260, 42)
        Me.LCINew.Text = "LCIESDB"
        Me.LCINew.TextSize = New System.Drawing.Size(0, 0)
        Me.LCINew.TextVisible = False
        '
        'LCICopy
        '
        Me.LCICopy.Control = Me.CopyDB
        Me.LCICopy.CustomizationFormText = "LCIESDB"
        Me.LCICopy.Location = New System.Drawing.Point(0, 157)
        Me.LCICopy.Name = "LCICopy"
        Me.LCICopy.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICopy.Size = New System.Drawing.Size(260, 42)
        Me.LCICopy.Text = "LCIESDB"
        Me.LCICopy.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICopy.TextVisible = False
        '
        'LCICopy1
        '
        Me.LCICopy1.Control = Me.OpenDB
        Me.LCICopy1.CustomizationFormText = "LCIESDB"
        Me.LCICopy1.Location = New System.Drawing.Point(0, 0)
        Me.LCICopy1.Name = "LCICopy1"
        Me.LCICopy1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICopy1.Size = New System.Drawing.Size(260, 42)
        Me.LCICopy1.Text = "LCIESDB"
        Me.LCICopy1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICopy1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 85)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 30)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(260, 30)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIDBnumber
        '
        Me.LCIDBnumber.Control = Me.NumberLabel
        Me.LCIDBnumber.CustomizationFormText = "N#"
        Me.LCIDBnumber.Location = New System.Drawing.Point(140, 42)
        Me.LCIDBnumber.Name = "LCIDBnumber"
        Me.LCIDBnumber.Size = New System.Drawing.Size(120, 23)
        Me.LCIDBnumber.Text = "N#"
        Me.LCIDBnumber.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIDBnumber.TextSize = New System.Drawing.Size(55, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelDB
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 42)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(140, 23)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelDBStatus
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 65)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(260, 20)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 241)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(260, 33)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIClean1
        '
        Me.LCIClean1.Control = Me.TLEButton
        Me.LCIClean1.CustomizationFormText = "LCIESDB"
        Me.LCIClean1.Location = New System.Drawing.Point(0, 274)
        Me.LCIClean1.Name = "LCIClean1"
        Me.LCIClean1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClean1.Size = New System.Drawing.Size(260, 42)
        Me.LCIClean1.Text = "LCIESDB"
        Me.LCIClean1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClean1.TextVisible = False
        '
        'LCIClose
        '
        Me.LCIClose.Control = Me.CloseWindow
        Me.LCIClose.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose.Location = New System.Drawing.Point(0, 316)
        Me.LCIClose.Name = "LCIClose"
        Me.LCIClose.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose.Size = New System.Drawing.Size(747, 26)
        Me.LCIClose.Text = "LayoutControlItem2"
        Me.LCIClose.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose.TextVisible = False
        '
        'DataBaseSatelliteForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 346)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HtmlText = "Satellite Database"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "DataBaseSatelliteForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ComboBoxStation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGLLA, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGfirstrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIComboStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGStationButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIModify, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICopyStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDatabase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClean, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICopy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICopy1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDBnumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClean1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
