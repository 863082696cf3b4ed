<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataBaseEarthStationForm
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
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataBaseEarthStationForm))
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelStatusUpdate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelDB = New DevExpress.XtraEditors.LabelControl()
        Me.NumberLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBoxStation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Longitude = New DevExpress.XtraEditors.TextEdit()
        Me.Latitude = New DevExpress.XtraEditors.TextEdit()
        Me.ID = New DevExpress.XtraEditors.TextEdit()
        Me.NewDB = New DevExpress.XtraEditors.SimpleButton()
        Me.Altitude = New DevExpress.XtraEditors.TextEdit()
        Me.CopyDB = New DevExpress.XtraEditors.SimpleButton()
        Me.CleanDB = New DevExpress.XtraEditors.SimpleButton()
        Me.CopyItem = New DevExpress.XtraEditors.SimpleButton()
        Me.AddItem = New DevExpress.XtraEditors.SimpleButton()
        Me.ModifyItem = New DevExpress.XtraEditors.SimpleButton()
        Me.DeleteItem = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenDB = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelDBStatus = New DevExpress.XtraEditors.LabelControl()
        Me.CloseWindow = New DevExpress.XtraEditors.SimpleButton()
        Me.LCGMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGStation = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGtop = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGLLA = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILongitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAltitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGfirstrow = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIComboStation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGStationButton = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIModify = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAdd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDelete = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICopyStation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILabelStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGDatabase = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIClean = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINew = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICopy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICopy1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIDBnumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDBName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDBStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.ComboBoxStation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Longitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Latitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Altitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGtop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGLLA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGfirstrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIComboStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGStationButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIModify, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICopyStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabelStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDatabase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClean, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICopy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICopy1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDBnumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDBName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDBStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.LabelStatusUpdate)
        Me.LayoutControl.Controls.Add(Me.LabelDB)
        Me.LayoutControl.Controls.Add(Me.NumberLabel)
        Me.LayoutControl.Controls.Add(Me.ComboBoxStation)
        Me.LayoutControl.Controls.Add(Me.Longitude)
        Me.LayoutControl.Controls.Add(Me.Latitude)
        Me.LayoutControl.Controls.Add(Me.ID)
        Me.LayoutControl.Controls.Add(Me.NewDB)
        Me.LayoutControl.Controls.Add(Me.Altitude)
        Me.LayoutControl.Controls.Add(Me.CopyDB)
        Me.LayoutControl.Controls.Add(Me.CleanDB)
        Me.LayoutControl.Controls.Add(Me.CopyItem)
        Me.LayoutControl.Controls.Add(Me.AddItem)
        Me.LayoutControl.Controls.Add(Me.ModifyItem)
        Me.LayoutControl.Controls.Add(Me.DeleteItem)
        Me.LayoutControl.Controls.Add(Me.OpenDB)
        Me.LayoutControl.Controls.Add(Me.LabelDBStatus)
        Me.LayoutControl.Controls.Add(Me.CloseWindow)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.Root = Me.LCGMain
        Me.LayoutControl.Size = New System.Drawing.Size(565, 260)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'LabelStatusUpdate
        '
        Me.LabelStatusUpdate.Appearance.Font = New System.Drawing.Font("Tahoma", 6.25!)
        Me.LabelStatusUpdate.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelStatusUpdate.Appearance.Options.UseFont = True
        Me.LabelStatusUpdate.Appearance.Options.UseForeColor = True
        Me.LabelStatusUpdate.Appearance.Options.UseTextOptions = True
        Me.LabelStatusUpdate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelStatusUpdate.Location = New System.Drawing.Point(307, 116)
        Me.LabelStatusUpdate.MinimumSize = New System.Drawing.Size(250, 0)
        Me.LabelStatusUpdate.Name = "LabelStatusUpdate"
        Me.LabelStatusUpdate.Size = New System.Drawing.Size(250, 10)
        Me.LabelStatusUpdate.StyleController = Me.LayoutControl
        Me.LabelStatusUpdate.TabIndex = 24
        Me.LabelStatusUpdate.Text = "LabelControl1"
        '
        'LabelDB
        '
        Me.LabelDB.Location = New System.Drawing.Point(8, 50)
        Me.LabelDB.MaximumSize = New System.Drawing.Size(130, 0)
        Me.LabelDB.MinimumSize = New System.Drawing.Size(130, 0)
        Me.LabelDB.Name = "LabelDB"
        Me.LabelDB.Size = New System.Drawing.Size(130, 13)
        Me.LabelDB.StyleController = Me.LayoutControl
        Me.LabelDB.TabIndex = 23
        Me.LabelDB.Text = "LabelControl1"
        '
        'NumberLabel
        '
        Me.NumberLabel.Location = New System.Drawing.Point(168, 50)
        Me.NumberLabel.Name = "NumberLabel"
        Me.NumberLabel.Size = New System.Drawing.Size(21, 13)
        Me.NumberLabel.StyleController = Me.LayoutControl
        Me.NumberLabel.TabIndex = 22
        Me.NumberLabel.Text = "NNN"
        '
        'ComboBoxStation
        '
        Me.ComboBoxStation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBoxStation.Location = New System.Drawing.Point(307, 8)
        Me.ComboBoxStation.Name = "ComboBoxStation"
        Me.ComboBoxStation.Properties.AllowFocused = False
        Me.ComboBoxStation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ComboBoxStation.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ComboBoxStation.Properties.Appearance.Options.UseBorderColor = True
        Me.ComboBoxStation.Properties.Appearance.Options.UseForeColor = True
        Me.ComboBoxStation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.ComboBoxStation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.ComboBoxStation.Size = New System.Drawing.Size(250, 20)
        Me.ComboBoxStation.StyleController = Me.LayoutControl
        Me.ComboBoxStation.TabIndex = 21
        '
        'Longitude
        '
        Me.Longitude.Location = New System.Drawing.Point(304, 89)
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
        Me.Longitude.StyleController = Me.LayoutControl
        Me.Longitude.TabIndex = 16
        '
        'Latitude
        '
        Me.Latitude.Location = New System.Drawing.Point(389, 89)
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
        Me.Latitude.Size = New System.Drawing.Size(80, 20)
        Me.Latitude.StyleController = Me.LayoutControl
        Me.Latitude.TabIndex = 17
        '
        'ID
        '
        Me.ID.Location = New System.Drawing.Point(304, 50)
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
        Me.ID.Size = New System.Drawing.Size(256, 20)
        Me.ID.StyleController = Me.LayoutControl
        Me.ID.TabIndex = 15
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
        Me.NewDB.Location = New System.Drawing.Point(5, 107)
        Me.NewDB.Name = "NewDB"
        Me.NewDB.Size = New System.Drawing.Size(256, 38)
        Me.NewDB.StyleController = Me.LayoutControl
        Me.NewDB.TabIndex = 20
        Me.NewDB.Text = "New Database"
        '
        'Altitude
        '
        Me.Altitude.Location = New System.Drawing.Point(473, 89)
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
        Me.Altitude.Size = New System.Drawing.Size(87, 20)
        Me.Altitude.StyleController = Me.LayoutControl
        Me.Altitude.TabIndex = 18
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
        Me.CopyDB.Location = New System.Drawing.Point(5, 149)
        Me.CopyDB.Name = "CopyDB"
        Me.CopyDB.Size = New System.Drawing.Size(256, 38)
        Me.CopyDB.StyleController = Me.LayoutControl
        Me.CopyDB.TabIndex = 20
        Me.CopyDB.Text = "Copy Database"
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
        Me.CleanDB.Location = New System.Drawing.Point(5, 191)
        Me.CleanDB.Name = "CleanDB"
        Me.CleanDB.Size = New System.Drawing.Size(256, 38)
        Me.CleanDB.StyleController = Me.LayoutControl
        Me.CleanDB.TabIndex = 20
        Me.CleanDB.Text = "Delete Database"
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
        Me.CopyItem.Location = New System.Drawing.Point(431, 191)
        Me.CopyItem.Name = "CopyItem"
        Me.CopyItem.Size = New System.Drawing.Size(129, 38)
        Me.CopyItem.StyleController = Me.LayoutControl
        Me.CopyItem.TabIndex = 20
        Me.CopyItem.Text = "Copy Station"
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
        Me.AddItem.Location = New System.Drawing.Point(304, 149)
        Me.AddItem.Name = "AddItem"
        Me.AddItem.Size = New System.Drawing.Size(123, 38)
        Me.AddItem.StyleController = Me.LayoutControl
        Me.AddItem.TabIndex = 20
        Me.AddItem.Text = "Add Station"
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
        Me.ModifyItem.Location = New System.Drawing.Point(304, 191)
        Me.ModifyItem.Name = "ModifyItem"
        Me.ModifyItem.Size = New System.Drawing.Size(123, 38)
        Me.ModifyItem.StyleController = Me.LayoutControl
        Me.ModifyItem.TabIndex = 20
        Me.ModifyItem.Text = "Modify Station"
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
        Me.DeleteItem.Location = New System.Drawing.Point(431, 149)
        Me.DeleteItem.Name = "DeleteItem"
        Me.DeleteItem.Size = New System.Drawing.Size(129, 38)
        Me.DeleteItem.StyleController = Me.LayoutControl
        Me.DeleteItem.TabIndex = 20
        Me.DeleteItem.Text = "Delete Station"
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
        Me.OpenDB.Location = New System.Drawing.Point(5, 5)
        Me.OpenDB.Name = "OpenDB"
        Me.OpenDB.Size = New System.Drawing.Size(256, 38)
        Me.OpenDB.StyleController = Me.LayoutControl
        Me.OpenDB.TabIndex = 20
        Me.OpenDB.Text = "Open Database"
        '
        'LabelDBStatus
        '
        Me.LabelDBStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 6.25!)
        Me.LabelDBStatus.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelDBStatus.Appearance.Options.UseFont = True
        Me.LabelDBStatus.Appearance.Options.UseForeColor = True
        Me.LabelDBStatus.Appearance.Options.UseTextOptions = True
        Me.LabelDBStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelDBStatus.Location = New System.Drawing.Point(8, 73)
        Me.LabelDBStatus.MinimumSize = New System.Drawing.Size(250, 0)
        Me.LabelDBStatus.Name = "LabelDBStatus"
        Me.LabelDBStatus.Size = New System.Drawing.Size(250, 10)
        Me.LabelDBStatus.StyleController = Me.LayoutControl
        Me.LabelDBStatus.TabIndex = 24
        Me.LabelDBStatus.Text = "LabelControl1"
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
        Me.CloseWindow.Location = New System.Drawing.Point(5, 233)
        Me.CloseWindow.Name = "CloseWindow"
        Me.CloseWindow.Size = New System.Drawing.Size(555, 22)
        Me.CloseWindow.StyleController = Me.LayoutControl
        Me.CloseWindow.TabIndex = 5
        Me.CloseWindow.Text = "CLOSE"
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
        Me.LCGMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGStation, Me.EmptySpaceItem2, Me.LCGDatabase, Me.LCIClose})
        Me.LCGMain.Name = "Root"
        Me.LCGMain.OptionsItemText.TextToControlDistance = 5
        Me.LCGMain.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCGMain.Size = New System.Drawing.Size(565, 260)
        Me.LCGMain.TextVisible = False
        '
        'LCGStation
        '
        Me.LCGStation.CustomizationFormText = "Dynamics Settings"
        Me.LCGStation.GroupBordersVisible = False
        Me.LCGStation.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGtop})
        Me.LCGStation.Location = New System.Drawing.Point(299, 0)
        Me.LCGStation.Name = "LCGStation"
        Me.LCGStation.OptionsItemText.TextToControlDistance = 5
        Me.LCGStation.Size = New System.Drawing.Size(260, 228)
        Me.LCGStation.Text = "Dynamics Settings"
        '
        'LCGtop
        '
        Me.LCGtop.CustomizationFormText = "LayoutControlGroup2"
        Me.LCGtop.GroupBordersVisible = False
        Me.LCGtop.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGLLA, Me.LCGfirstrow, Me.LCGStationButton, Me.LCILabelStatus, Me.EmptySpaceItem3})
        Me.LCGtop.Location = New System.Drawing.Point(0, 0)
        Me.LCGtop.Name = "LCGtop"
        Me.LCGtop.OptionsItemText.TextToControlDistance = 5
        Me.LCGtop.Size = New System.Drawing.Size(260, 228)
        Me.LCGtop.Text = "LayoutControlGroup2"
        '
        'LCGLLA
        '
        Me.LCGLLA.CustomizationFormText = "LCGLLA"
        Me.LCGLLA.GroupBordersVisible = False
        Me.LCGLLA.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILongitude, Me.LCILatitude, Me.LCIAltitude})
        Me.LCGLLA.Location = New System.Drawing.Point(0, 69)
        Me.LCGLLA.Name = "LCGLLA"
        Me.LCGLLA.OptionsItemText.TextToControlDistance = 5
        Me.LCGLLA.Size = New System.Drawing.Size(260, 39)
        Me.LCGLLA.TextVisible = False
        '
        'LCILongitude
        '
        Me.LCILongitude.Control = Me.Longitude
        Me.LCILongitude.CustomizationFormText = "Longitude [deg]"
        Me.LCILongitude.Location = New System.Drawing.Point(0, 0)
        Me.LCILongitude.Name = "LCILongitude"
        Me.LCILongitude.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILongitude.Size = New System.Drawing.Size(85, 39)
        Me.LCILongitude.Text = "Longitude [deg]"
        Me.LCILongitude.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCILongitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILongitude.TextSize = New System.Drawing.Size(76, 13)
        Me.LCILongitude.TextToControlDistance = 2
        '
        'LCILatitude
        '
        Me.LCILatitude.Control = Me.Latitude
        Me.LCILatitude.CustomizationFormText = "Latitude [deg]"
        Me.LCILatitude.Location = New System.Drawing.Point(85, 0)
        Me.LCILatitude.Name = "LCILatitude"
        Me.LCILatitude.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILatitude.Size = New System.Drawing.Size(84, 39)
        Me.LCILatitude.Text = "Latitude [deg]"
        Me.LCILatitude.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCILatitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILatitude.TextSize = New System.Drawing.Size(68, 13)
        Me.LCILatitude.TextToControlDistance = 2
        '
        'LCIAltitude
        '
        Me.LCIAltitude.Control = Me.Altitude
        Me.LCIAltitude.CustomizationFormText = "Altitude [km]"
        Me.LCIAltitude.Location = New System.Drawing.Point(169, 0)
        Me.LCIAltitude.Name = "LCIAltitude"
        Me.LCIAltitude.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAltitude.Size = New System.Drawing.Size(91, 39)
        Me.LCIAltitude.Text = "Altitude [km]"
        Me.LCIAltitude.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIAltitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAltitude.TextSize = New System.Drawing.Size(61, 13)
        Me.LCIAltitude.TextToControlDistance = 2
        '
        'LCGfirstrow
        '
        Me.LCGfirstrow.CustomizationFormText = "LCGfirstrow"
        Me.LCGfirstrow.GroupBordersVisible = False
        Me.LCGfirstrow.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIID, Me.LCIComboStation})
        Me.LCGfirstrow.Location = New System.Drawing.Point(0, 0)
        Me.LCGfirstrow.Name = "LCGfirstrow"
        Me.LCGfirstrow.OptionsItemText.TextToControlDistance = 5
        Me.LCGfirstrow.Size = New System.Drawing.Size(260, 69)
        Me.LCGfirstrow.TextVisible = False
        '
        'LCIID
        '
        Me.LCIID.Control = Me.ID
        Me.LCIID.CustomizationFormText = "Earth Station Identifier"
        Me.LCIID.Location = New System.Drawing.Point(0, 30)
        Me.LCIID.Name = "LCIID"
        Me.LCIID.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIID.Size = New System.Drawing.Size(260, 39)
        Me.LCIID.Text = "Earth Station Identifier"
        Me.LCIID.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIID.TextSize = New System.Drawing.Size(110, 13)
        Me.LCIID.TextToControlDistance = 2
        '
        'LCIComboStation
        '
        Me.LCIComboStation.Control = Me.ComboBoxStation
        Me.LCIComboStation.Location = New System.Drawing.Point(0, 0)
        Me.LCIComboStation.Name = "LCIComboStation"
        Me.LCIComboStation.Size = New System.Drawing.Size(260, 30)
        Me.LCIComboStation.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIComboStation.TextVisible = False
        '
        'LCGStationButton
        '
        Me.LCGStationButton.GroupBordersVisible = False
        Me.LCGStationButton.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIModify, Me.LCIAdd, Me.LCIDelete, Me.LCICopyStation})
        Me.LCGStationButton.Location = New System.Drawing.Point(0, 144)
        Me.LCGStationButton.Name = "LCGStationButton"
        Me.LCGStationButton.OptionsItemText.TextToControlDistance = 5
        Me.LCGStationButton.Size = New System.Drawing.Size(260, 84)
        '
        'LCIModify
        '
        Me.LCIModify.Control = Me.ModifyItem
        Me.LCIModify.CustomizationFormText = "LCIESDB"
        Me.LCIModify.Location = New System.Drawing.Point(0, 42)
        Me.LCIModify.Name = "LCIModify"
        Me.LCIModify.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIModify.Size = New System.Drawing.Size(127, 42)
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
        Me.LCIAdd.Size = New System.Drawing.Size(127, 42)
        Me.LCIAdd.Text = "LCIESDB"
        Me.LCIAdd.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAdd.TextVisible = False
        '
        'LCIDelete
        '
        Me.LCIDelete.Control = Me.DeleteItem
        Me.LCIDelete.CustomizationFormText = "LCIESDB"
        Me.LCIDelete.Location = New System.Drawing.Point(127, 0)
        Me.LCIDelete.Name = "LCIDelete"
        Me.LCIDelete.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDelete.Size = New System.Drawing.Size(133, 42)
        Me.LCIDelete.Text = "LCIESDB"
        Me.LCIDelete.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIDelete.TextVisible = False
        '
        'LCICopyStation
        '
        Me.LCICopyStation.Control = Me.CopyItem
        Me.LCICopyStation.CustomizationFormText = "LCIESDB"
        Me.LCICopyStation.Location = New System.Drawing.Point(127, 42)
        Me.LCICopyStation.Name = "LCICopyStation"
        Me.LCICopyStation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICopyStation.Size = New System.Drawing.Size(133, 42)
        Me.LCICopyStation.Text = "LCIESDB"
        Me.LCICopyStation.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICopyStation.TextVisible = False
        '
        'LCILabelStatus
        '
        Me.LCILabelStatus.Control = Me.LabelStatusUpdate
        Me.LCILabelStatus.Location = New System.Drawing.Point(0, 108)
        Me.LCILabelStatus.Name = "LCILabelStatus"
        Me.LCILabelStatus.Size = New System.Drawing.Size(260, 20)
        Me.LCILabelStatus.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILabelStatus.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 128)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(260, 16)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(260, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(10, 30)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(39, 228)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGDatabase
        '
        Me.LCGDatabase.GroupBordersVisible = False
        Me.LCGDatabase.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIClean, Me.LCINew, Me.LCICopy, Me.LCICopy1, Me.EmptySpaceItem1, Me.LCIDBnumber, Me.LCIDBName, Me.LCIDBStatus})
        Me.LCGDatabase.Location = New System.Drawing.Point(0, 0)
        Me.LCGDatabase.Name = "LCGDatabase"
        Me.LCGDatabase.OptionsItemText.TextToControlDistance = 5
        Me.LCGDatabase.Size = New System.Drawing.Size(260, 228)
        '
        'LCIClean
        '
        Me.LCIClean.Control = Me.CleanDB
        Me.LCIClean.CustomizationFormText = "LCIESDB"
        Me.LCIClean.Location = New System.Drawing.Point(0, 186)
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
        Me.LCINew.Location = New System.Drawing.Point(0, 102)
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
        Me.LCICopy.Location = New System.Drawing.Point(0, 144)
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
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 85)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 10)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(260, 17)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIDBnumber
        '
        Me.LCIDBnumber.Control = Me.NumberLabel
        Me.LCIDBnumber.Location = New System.Drawing.Point(140, 42)
        Me.LCIDBnumber.Name = "LCIDBnumber"
        Me.LCIDBnumber.Size = New System.Drawing.Size(120, 23)
        Me.LCIDBnumber.Text = "N#"
        Me.LCIDBnumber.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIDBnumber.TextSize = New System.Drawing.Size(15, 13)
        '
        'LCIDBName
        '
        Me.LCIDBName.Control = Me.LabelDB
        Me.LCIDBName.Location = New System.Drawing.Point(0, 42)
        Me.LCIDBName.Name = "LCIDBName"
        Me.LCIDBName.Size = New System.Drawing.Size(140, 23)
        Me.LCIDBName.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIDBName.TextVisible = False
        '
        'LCIDBStatus
        '
        Me.LCIDBStatus.Control = Me.LabelDBStatus
        Me.LCIDBStatus.CustomizationFormText = "LayoutControlItem1"
        Me.LCIDBStatus.Location = New System.Drawing.Point(0, 65)
        Me.LCIDBStatus.Name = "LCIDBStatus"
        Me.LCIDBStatus.Size = New System.Drawing.Size(260, 20)
        Me.LCIDBStatus.Text = "LayoutControlItem1"
        Me.LCIDBStatus.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIDBStatus.TextVisible = False
        '
        'LCIClose
        '
        Me.LCIClose.Control = Me.CloseWindow
        Me.LCIClose.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose.Location = New System.Drawing.Point(0, 228)
        Me.LCIClose.Name = "LCIClose"
        Me.LCIClose.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose.Size = New System.Drawing.Size(559, 26)
        Me.LCIClose.Text = "LayoutControlItem2"
        Me.LCIClose.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose.TextVisible = False
        '
        'DataBaseEarthStationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(565, 260)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.[Default]
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HtmlText = "Earth Stations Database"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "DataBaseEarthStationForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.ComboBoxStation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Longitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Latitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Altitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGtop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGLLA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGfirstrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIComboStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGStationButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIModify, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICopyStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabelStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDatabase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClean, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICopy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICopy1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDBnumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDBName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDBStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCGMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Longitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Latitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NewDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Altitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGStation As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCGtop As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCGLLA As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCILongitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILatitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGfirstrow As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAltitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCINew As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CopyDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCICopy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CleanDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIClean As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CopyItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCICopyStation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AddItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIAdd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ModifyItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIModify As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DeleteItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIDelete As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGStationButton As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCGDatabase As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents OpenDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCICopy1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ComboBoxStation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIComboStation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NumberLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIDBnumber As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelDB As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIDBName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelStatusUpdate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCILabelStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelDBStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIDBStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CloseWindow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIClose As DevExpress.XtraLayout.LayoutControlItem
End Class
