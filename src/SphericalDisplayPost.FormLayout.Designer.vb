Partial Class SphericalDisplayPost
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions13 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions14 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions15 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject33 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject34 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject35 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions16 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject40 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions17 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject41 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject42 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject43 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject44 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions18 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject45 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject46 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject47 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject48 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions19 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject49 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject50 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject51 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject52 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions20 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject53 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject54 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject55 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject56 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions21 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject57 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject58 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject59 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject60 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SphericalDisplayPost))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Latitude = New DevExpress.XtraEditors.TextEdit()
        Me.Altitude = New DevExpress.XtraEditors.TextEdit()
        Me.Longitude = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Grid = New DevExpress.XtraEditors.TextEdit()
        Me.Zoom = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.VictimRX = New DevExpress.XtraEditors.CheckButton()
        Me.VictimTX = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorVTVRVisible = New DevExpress.XtraEditors.ColorPickEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorVTVRNo = New DevExpress.XtraEditors.ColorPickEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorVTVRLink = New DevExpress.XtraEditors.ColorPickEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorVTVRINTERF = New DevExpress.XtraEditors.ColorPickEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorVTVRExcess = New DevExpress.XtraEditors.ColorPickEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.InterfTX = New DevExpress.XtraEditors.CheckButton()
        Me.InterfRX = New DevExpress.XtraEditors.CheckButton()
        Me.ChooseInterferer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorITIRNO = New DevExpress.XtraEditors.ColorPickEdit()
        Me.ColorITIRNoTX = New DevExpress.XtraEditors.ColorPickEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorITIRTX = New DevExpress.XtraEditors.ColorPickEdit()
        Me.RefreshViewBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.DaysToPlot = New DevExpress.XtraEditors.TextEdit()
        Me.Print = New DevExpress.XtraEditors.SimpleButton()
        Me.Image = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGObserver = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIGrid = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIZoom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILongitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILatitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAltitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDays = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGSettings = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIChooseInterferer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIImage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIProgressBar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ExportTS = New DevExpress.XtraEditors.SimpleButton()
        Me.LCIExport = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Latitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Altitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Longitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zoom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorVTVRVisible.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorVTVRNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorVTVRLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorVTVRINTERF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorVTVRExcess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChooseInterferer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorITIRNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorITIRNoTX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorITIRTX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysToPlot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGObserver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIZoom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILatitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChooseInterferer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIProgressBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIExport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ProgressBarControl1)
        Me.LayoutControl1.Controls.Add(Me.PictureBox1)
        Me.LayoutControl1.Controls.Add(Me.Latitude)
        Me.LayoutControl1.Controls.Add(Me.Altitude)
        Me.LayoutControl1.Controls.Add(Me.Longitude)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.Grid)
        Me.LayoutControl1.Controls.Add(Me.Zoom)
        Me.LayoutControl1.Controls.Add(Me.LabelControl12)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.VictimRX)
        Me.LayoutControl1.Controls.Add(Me.VictimTX)
        Me.LayoutControl1.Controls.Add(Me.LabelControl4)
        Me.LayoutControl1.Controls.Add(Me.ColorVTVRVisible)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.ColorVTVRNo)
        Me.LayoutControl1.Controls.Add(Me.LabelControl5)
        Me.LayoutControl1.Controls.Add(Me.ColorVTVRLink)
        Me.LayoutControl1.Controls.Add(Me.LabelControl6)
        Me.LayoutControl1.Controls.Add(Me.ColorVTVRINTERF)
        Me.LayoutControl1.Controls.Add(Me.LabelControl7)
        Me.LayoutControl1.Controls.Add(Me.ColorVTVRExcess)
        Me.LayoutControl1.Controls.Add(Me.LabelControl8)
        Me.LayoutControl1.Controls.Add(Me.InterfTX)
        Me.LayoutControl1.Controls.Add(Me.InterfRX)
        Me.LayoutControl1.Controls.Add(Me.ChooseInterferer)
        Me.LayoutControl1.Controls.Add(Me.LabelControl9)
        Me.LayoutControl1.Controls.Add(Me.ColorITIRNO)
        Me.LayoutControl1.Controls.Add(Me.ColorITIRNoTX)
        Me.LayoutControl1.Controls.Add(Me.LabelControl10)
        Me.LayoutControl1.Controls.Add(Me.LabelControl11)
        Me.LayoutControl1.Controls.Add(Me.ColorITIRTX)
        Me.LayoutControl1.Controls.Add(Me.RefreshViewBtn)
        Me.LayoutControl1.Controls.Add(Me.DaysToPlot)
        Me.LayoutControl1.Controls.Add(Me.Print)
        Me.LayoutControl1.Controls.Add(Me.Image)
        Me.LayoutControl1.Controls.Add(Me.ExportTS)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(62, 522)
        Me.ProgressBarControl1.MinimumSize = New System.Drawing.Size(0, 20)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ProgressBarControl1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ProgressBarControl1.Size = New System.Drawing.Size(300, 26)
        Me.ProgressBarControl1.StyleController = Me.LayoutControl1
        Me.ProgressBarControl1.TabIndex = 25
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox1.Location = New System.Drawing.Point(366, 2)
        Me.PictureBox1.MaximumSize = New System.Drawing.Size(546, 546)
        Me.PictureBox1.MinimumSize = New System.Drawing.Size(546, 546)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(546, 546)
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'Latitude
        '
        Me.Latitude.Location = New System.Drawing.Point(65, 82)
        Me.Latitude.MaximumSize = New System.Drawing.Size(100, 20)
        Me.Latitude.MinimumSize = New System.Drawing.Size(140, 20)
        Me.Latitude.Name = "Latitude"
        Me.Latitude.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Latitude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.Latitude.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Latitude.Properties.Appearance.Options.UseBorderColor = True
        Me.Latitude.Properties.Appearance.Options.UseFont = True
        Me.Latitude.Properties.Appearance.Options.UseForeColor = True
        Me.Latitude.Properties.Appearance.Options.UseTextOptions = True
        Me.Latitude.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Latitude.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Latitude.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Latitude.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Latitude.Size = New System.Drawing.Size(140, 20)
        Me.Latitude.StyleController = Me.LayoutControl1
        Me.Latitude.TabIndex = 16
        '
        'Altitude
        '
        Me.Altitude.Location = New System.Drawing.Point(65, 124)
        Me.Altitude.MaximumSize = New System.Drawing.Size(100, 20)
        Me.Altitude.MinimumSize = New System.Drawing.Size(140, 20)
        Me.Altitude.Name = "Altitude"
        Me.Altitude.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Altitude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.Altitude.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Altitude.Properties.Appearance.Options.UseBorderColor = True
        Me.Altitude.Properties.Appearance.Options.UseFont = True
        Me.Altitude.Properties.Appearance.Options.UseForeColor = True
        Me.Altitude.Properties.Appearance.Options.UseTextOptions = True
        Me.Altitude.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Altitude.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Altitude.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Altitude.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Altitude.Size = New System.Drawing.Size(140, 20)
        Me.Altitude.StyleController = Me.LayoutControl1
        Me.Altitude.TabIndex = 16
        '
        'Longitude
        '
        Me.Longitude.Location = New System.Drawing.Point(65, 40)
        Me.Longitude.MaximumSize = New System.Drawing.Size(100, 20)
        Me.Longitude.MinimumSize = New System.Drawing.Size(140, 20)
        Me.Longitude.Name = "Longitude"
        Me.Longitude.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Longitude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.Longitude.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Longitude.Properties.Appearance.Options.UseBorderColor = True
        Me.Longitude.Properties.Appearance.Options.UseFont = True
        Me.Longitude.Properties.Appearance.Options.UseForeColor = True
        Me.Longitude.Properties.Appearance.Options.UseTextOptions = True
        Me.Longitude.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Longitude.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Longitude.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Longitude.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Longitude.Size = New System.Drawing.Size(140, 20)
        Me.Longitude.StyleController = Me.LayoutControl1
        Me.Longitude.TabIndex = 16
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Location = New System.Drawing.Point(65, 5)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(140, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "OBSERVER SETUP"
        '
        'Grid
        '
        Me.Grid.Location = New System.Drawing.Point(219, 40)
        Me.Grid.MaximumSize = New System.Drawing.Size(58, 20)
        Me.Grid.MinimumSize = New System.Drawing.Size(140, 20)
        Me.Grid.Name = "Grid"
        Me.Grid.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Grid.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.Grid.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Grid.Properties.Appearance.Options.UseBorderColor = True
        Me.Grid.Properties.Appearance.Options.UseFont = True
        Me.Grid.Properties.Appearance.Options.UseForeColor = True
        Me.Grid.Properties.Appearance.Options.UseTextOptions = True
        Me.Grid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Grid.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Grid.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Grid.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Grid.Size = New System.Drawing.Size(140, 20)
        Me.Grid.StyleController = Me.LayoutControl1
        Me.Grid.TabIndex = 16
        '
        'Zoom
        '
        Me.Zoom.Location = New System.Drawing.Point(219, 82)
        Me.Zoom.MaximumSize = New System.Drawing.Size(58, 20)
        Me.Zoom.MinimumSize = New System.Drawing.Size(140, 20)
        Me.Zoom.Name = "Zoom"
        Me.Zoom.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Zoom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.Zoom.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Zoom.Properties.Appearance.Options.UseBorderColor = True
        Me.Zoom.Properties.Appearance.Options.UseFont = True
        Me.Zoom.Properties.Appearance.Options.UseForeColor = True
        Me.Zoom.Properties.Appearance.Options.UseTextOptions = True
        Me.Zoom.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Zoom.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Zoom.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Zoom.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Zoom.Size = New System.Drawing.Size(140, 20)
        Me.Zoom.StyleController = Me.LayoutControl1
        Me.Zoom.TabIndex = 16
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.Location = New System.Drawing.Point(219, 5)
        Me.LabelControl12.MinimumSize = New System.Drawing.Size(140, 0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl12.StyleController = Me.LayoutControl1
        Me.LabelControl12.TabIndex = 19
        Me.LabelControl12.Text = "VIEW SETUP"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(65, 186)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(140, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 19
        Me.LabelControl1.Text = "VICTIM LINK"
        '
        'VictimRX
        '
        Me.VictimRX.AllowFocus = False
        Me.VictimRX.Appearance.BackColor = System.Drawing.Color.White
        Me.VictimRX.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.VictimRX.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.VictimRX.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.VictimRX.Appearance.Options.UseBackColor = True
        Me.VictimRX.Appearance.Options.UseBorderColor = True
        Me.VictimRX.Appearance.Options.UseFont = True
        Me.VictimRX.Appearance.Options.UseForeColor = True
        Me.VictimRX.AppearancePressed.BackColor = System.Drawing.Color.SlateGray
        Me.VictimRX.AppearancePressed.BorderColor = System.Drawing.Color.SlateGray
        Me.VictimRX.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.VictimRX.AppearancePressed.Options.UseBackColor = True
        Me.VictimRX.AppearancePressed.Options.UseBorderColor = True
        Me.VictimRX.AppearancePressed.Options.UseForeColor = True
        Me.VictimRX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VictimRX.Location = New System.Drawing.Point(65, 203)
        Me.VictimRX.Name = "VictimRX"
        Me.VictimRX.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.VictimRX.Size = New System.Drawing.Size(68, 33)
        Me.VictimRX.StyleController = Me.LayoutControl1
        Me.VictimRX.TabIndex = 20
        Me.VictimRX.Text = "Victim" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RX"
        '
        'VictimTX
        '
        Me.VictimTX.AllowFocus = False
        Me.VictimTX.Appearance.BackColor = System.Drawing.Color.White
        Me.VictimTX.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.VictimTX.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.VictimTX.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.VictimTX.Appearance.Options.UseBackColor = True
        Me.VictimTX.Appearance.Options.UseBorderColor = True
        Me.VictimTX.Appearance.Options.UseFont = True
        Me.VictimTX.Appearance.Options.UseForeColor = True
        Me.VictimTX.AppearancePressed.BackColor = System.Drawing.Color.SlateGray
        Me.VictimTX.AppearancePressed.BorderColor = System.Drawing.Color.SlateGray
        Me.VictimTX.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.VictimTX.AppearancePressed.Options.UseBackColor = True
        Me.VictimTX.AppearancePressed.Options.UseBorderColor = True
        Me.VictimTX.AppearancePressed.Options.UseForeColor = True
        Me.VictimTX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VictimTX.Location = New System.Drawing.Point(137, 203)
        Me.VictimTX.Name = "VictimTX"
        Me.VictimTX.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.VictimTX.Size = New System.Drawing.Size(68, 33)
        Me.VictimTX.StyleController = Me.LayoutControl1
        Me.VictimTX.TabIndex = 20
        Me.VictimTX.Text = "Victim" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TX"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(65, 264)
        Me.LabelControl4.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl4.MinimumSize = New System.Drawing.Size(86, 20)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(86, 20)
        Me.LabelControl4.StyleController = Me.LayoutControl1
        Me.LabelControl4.TabIndex = 22
        Me.LabelControl4.Text = " VISIBILITY"
        '
        'ColorVTVRVisible
        '
        Me.ColorVTVRVisible.EditValue = System.Drawing.Color.Empty
        Me.ColorVTVRVisible.Location = New System.Drawing.Point(155, 264)
        Me.ColorVTVRVisible.MaximumSize = New System.Drawing.Size(50, 0)
        Me.ColorVTVRVisible.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ColorVTVRVisible.Name = "ColorVTVRVisible"
        Me.ColorVTVRVisible.Properties.AllowFocused = False
        Me.ColorVTVRVisible.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ColorVTVRVisible.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ColorVTVRVisible.Properties.Appearance.Options.UseBackColor = True
        Me.ColorVTVRVisible.Properties.Appearance.Options.UseBorderColor = True
        Me.ColorVTVRVisible.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorVTVRVisible.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject25.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject25.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject25.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject25.Options.UseBackColor = True
        SerializableAppearanceObject25.Options.UseBorderColor = True
        SerializableAppearanceObject25.Options.UseForeColor = True
        Me.ColorVTVRVisible.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, EditorButtonImageOptions13, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ColorVTVRVisible.Size = New System.Drawing.Size(50, 20)
        Me.ColorVTVRVisible.StyleController = Me.LayoutControl1
        Me.ColorVTVRVisible.TabIndex = 21
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(65, 240)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(86, 20)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(86, 20)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 22
        Me.LabelControl3.Text = " NO VISIBILITY"
        '
        'ColorVTVRNo
        '
        Me.ColorVTVRNo.EditValue = System.Drawing.Color.Empty
        Me.ColorVTVRNo.Location = New System.Drawing.Point(155, 240)
        Me.ColorVTVRNo.MaximumSize = New System.Drawing.Size(50, 0)
        Me.ColorVTVRNo.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ColorVTVRNo.Name = "ColorVTVRNo"
        Me.ColorVTVRNo.Properties.AllowFocused = False
        Me.ColorVTVRNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ColorVTVRNo.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ColorVTVRNo.Properties.Appearance.Options.UseBackColor = True
        Me.ColorVTVRNo.Properties.Appearance.Options.UseBorderColor = True
        Me.ColorVTVRNo.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorVTVRNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject29.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject29.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject29.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject29.Options.UseBackColor = True
        SerializableAppearanceObject29.Options.UseBorderColor = True
        SerializableAppearanceObject29.Options.UseForeColor = True
        Me.ColorVTVRNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, EditorButtonImageOptions14, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ColorVTVRNo.Size = New System.Drawing.Size(50, 20)
        Me.ColorVTVRNo.StyleController = Me.LayoutControl1
        Me.ColorVTVRNo.TabIndex = 21
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(65, 288)
        Me.LabelControl5.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl5.MinimumSize = New System.Drawing.Size(86, 20)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(86, 20)
        Me.LabelControl5.StyleController = Me.LayoutControl1
        Me.LabelControl5.TabIndex = 22
        Me.LabelControl5.Text = " LINK"
        '
        'ColorVTVRLink
        '
        Me.ColorVTVRLink.EditValue = System.Drawing.Color.Empty
        Me.ColorVTVRLink.Location = New System.Drawing.Point(155, 288)
        Me.ColorVTVRLink.MaximumSize = New System.Drawing.Size(50, 0)
        Me.ColorVTVRLink.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ColorVTVRLink.Name = "ColorVTVRLink"
        Me.ColorVTVRLink.Properties.AllowFocused = False
        Me.ColorVTVRLink.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ColorVTVRLink.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ColorVTVRLink.Properties.Appearance.Options.UseBackColor = True
        Me.ColorVTVRLink.Properties.Appearance.Options.UseBorderColor = True
        Me.ColorVTVRLink.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorVTVRLink.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject33.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject33.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject33.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject33.Options.UseBackColor = True
        SerializableAppearanceObject33.Options.UseBorderColor = True
        SerializableAppearanceObject33.Options.UseForeColor = True
        Me.ColorVTVRLink.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, EditorButtonImageOptions15, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ColorVTVRLink.Size = New System.Drawing.Size(50, 20)
        Me.ColorVTVRLink.StyleController = Me.LayoutControl1
        Me.ColorVTVRLink.TabIndex = 21
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(65, 312)
        Me.LabelControl6.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl6.MinimumSize = New System.Drawing.Size(86, 20)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(86, 20)
        Me.LabelControl6.StyleController = Me.LayoutControl1
        Me.LabelControl6.TabIndex = 22
        Me.LabelControl6.Text = " INTERFERENCE"
        '
        'ColorVTVRINTERF
        '
        Me.ColorVTVRINTERF.EditValue = System.Drawing.Color.Empty
        Me.ColorVTVRINTERF.Location = New System.Drawing.Point(155, 312)
        Me.ColorVTVRINTERF.MaximumSize = New System.Drawing.Size(50, 0)
        Me.ColorVTVRINTERF.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ColorVTVRINTERF.Name = "ColorVTVRINTERF"
        Me.ColorVTVRINTERF.Properties.AllowFocused = False
        Me.ColorVTVRINTERF.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ColorVTVRINTERF.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ColorVTVRINTERF.Properties.Appearance.Options.UseBackColor = True
        Me.ColorVTVRINTERF.Properties.Appearance.Options.UseBorderColor = True
        Me.ColorVTVRINTERF.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorVTVRINTERF.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject37.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject37.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject37.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject37.Options.UseBackColor = True
        SerializableAppearanceObject37.Options.UseBorderColor = True
        SerializableAppearanceObject37.Options.UseForeColor = True
        Me.ColorVTVRINTERF.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, EditorButtonImageOptions16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ColorVTVRINTERF.Size = New System.Drawing.Size(50, 20)
        Me.ColorVTVRINTERF.StyleController = Me.LayoutControl1
        Me.ColorVTVRINTERF.TabIndex = 21
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(65, 336)
        Me.LabelControl7.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl7.MinimumSize = New System.Drawing.Size(86, 20)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(86, 20)
        Me.LabelControl7.StyleController = Me.LayoutControl1
        Me.LabelControl7.TabIndex = 22
        Me.LabelControl7.Text = " EXCESS"
        '
        'ColorVTVRExcess
        '
        Me.ColorVTVRExcess.EditValue = System.Drawing.Color.Empty
        Me.ColorVTVRExcess.Location = New System.Drawing.Point(155, 336)
        Me.ColorVTVRExcess.MaximumSize = New System.Drawing.Size(50, 0)
        Me.ColorVTVRExcess.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ColorVTVRExcess.Name = "ColorVTVRExcess"
        Me.ColorVTVRExcess.Properties.AllowFocused = False
        Me.ColorVTVRExcess.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ColorVTVRExcess.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ColorVTVRExcess.Properties.Appearance.Options.UseBackColor = True
        Me.ColorVTVRExcess.Properties.Appearance.Options.UseBorderColor = True
        Me.ColorVTVRExcess.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorVTVRExcess.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject41.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject41.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject41.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject41.Options.UseBackColor = True
        SerializableAppearanceObject41.Options.UseBorderColor = True
        SerializableAppearanceObject41.Options.UseForeColor = True
        Me.ColorVTVRExcess.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, EditorButtonImageOptions17, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject41, SerializableAppearanceObject42, SerializableAppearanceObject43, SerializableAppearanceObject44, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ColorVTVRExcess.Size = New System.Drawing.Size(50, 20)
        Me.ColorVTVRExcess.StyleController = Me.LayoutControl1
        Me.ColorVTVRExcess.TabIndex = 21
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.Location = New System.Drawing.Point(219, 186)
        Me.LabelControl8.MinimumSize = New System.Drawing.Size(140, 0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl8.StyleController = Me.LayoutControl1
        Me.LabelControl8.TabIndex = 19
        Me.LabelControl8.Text = "INTERFERER LINK"
        '
        'InterfTX
        '
        Me.InterfTX.AllowFocus = False
        Me.InterfTX.Appearance.BackColor = System.Drawing.Color.White
        Me.InterfTX.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InterfTX.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InterfTX.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterfTX.Appearance.Options.UseBackColor = True
        Me.InterfTX.Appearance.Options.UseBorderColor = True
        Me.InterfTX.Appearance.Options.UseFont = True
        Me.InterfTX.Appearance.Options.UseForeColor = True
        Me.InterfTX.AppearancePressed.BackColor = System.Drawing.Color.SlateGray
        Me.InterfTX.AppearancePressed.BorderColor = System.Drawing.Color.SlateGray
        Me.InterfTX.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.InterfTX.AppearancePressed.Options.UseBackColor = True
        Me.InterfTX.AppearancePressed.Options.UseBorderColor = True
        Me.InterfTX.AppearancePressed.Options.UseForeColor = True
        Me.InterfTX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InterfTX.Location = New System.Drawing.Point(219, 203)
        Me.InterfTX.Name = "InterfTX"
        Me.InterfTX.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.InterfTX.Size = New System.Drawing.Size(68, 33)
        Me.InterfTX.StyleController = Me.LayoutControl1
        Me.InterfTX.TabIndex = 20
        Me.InterfTX.Text = "Interf. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TX"
        '
        'InterfRX
        '
        Me.InterfRX.AllowFocus = False
        Me.InterfRX.Appearance.BackColor = System.Drawing.Color.White
        Me.InterfRX.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InterfRX.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InterfRX.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterfRX.Appearance.Options.UseBackColor = True
        Me.InterfRX.Appearance.Options.UseBorderColor = True
        Me.InterfRX.Appearance.Options.UseFont = True
        Me.InterfRX.Appearance.Options.UseForeColor = True
        Me.InterfRX.AppearancePressed.BackColor = System.Drawing.Color.SlateGray
        Me.InterfRX.AppearancePressed.BorderColor = System.Drawing.Color.SlateGray
        Me.InterfRX.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.InterfRX.AppearancePressed.Options.UseBackColor = True
        Me.InterfRX.AppearancePressed.Options.UseBorderColor = True
        Me.InterfRX.AppearancePressed.Options.UseForeColor = True
        Me.InterfRX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InterfRX.Location = New System.Drawing.Point(291, 203)
        Me.InterfRX.Name = "InterfRX"
        Me.InterfRX.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.InterfRX.Size = New System.Drawing.Size(68, 33)
        Me.InterfRX.StyleController = Me.LayoutControl1
        Me.InterfRX.TabIndex = 20
        Me.InterfRX.Text = "Interf. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RX"
        '
        'ChooseInterferer
        '
        Me.ChooseInterferer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChooseInterferer.EditValue = "SHOW ALL"
        Me.ChooseInterferer.Location = New System.Drawing.Point(219, 312)
        Me.ChooseInterferer.Name = "ChooseInterferer"
        Me.ChooseInterferer.Properties.AllowFocused = False
        Me.ChooseInterferer.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ChooseInterferer.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.Appearance.Options.UseBackColor = True
        Me.ChooseInterferer.Properties.Appearance.Options.UseBorderColor = True
        Me.ChooseInterferer.Properties.Appearance.Options.UseForeColor = True
        Me.ChooseInterferer.Properties.Appearance.Options.UseTextOptions = True
        Me.ChooseInterferer.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChooseInterferer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject45.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject45.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject45.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject45.Options.UseBackColor = True
        SerializableAppearanceObject45.Options.UseBorderColor = True
        SerializableAppearanceObject45.Options.UseForeColor = True
        Me.ChooseInterferer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, EditorButtonImageOptions18, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject45, SerializableAppearanceObject46, SerializableAppearanceObject47, SerializableAppearanceObject48, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ChooseInterferer.Size = New System.Drawing.Size(140, 20)
        Me.ChooseInterferer.StyleController = Me.LayoutControl1
        Me.ChooseInterferer.TabIndex = 23
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(219, 240)
        Me.LabelControl9.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl9.MinimumSize = New System.Drawing.Size(86, 20)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(86, 20)
        Me.LabelControl9.StyleController = Me.LayoutControl1
        Me.LabelControl9.TabIndex = 22
        Me.LabelControl9.Text = " NO VISIBILITY"
        '
        'ColorITIRNO
        '
        Me.ColorITIRNO.EditValue = System.Drawing.Color.Empty
        Me.ColorITIRNO.Location = New System.Drawing.Point(309, 240)
        Me.ColorITIRNO.MaximumSize = New System.Drawing.Size(50, 0)
        Me.ColorITIRNO.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ColorITIRNO.Name = "ColorITIRNO"
        Me.ColorITIRNO.Properties.AllowFocused = False
        Me.ColorITIRNO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ColorITIRNO.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ColorITIRNO.Properties.Appearance.Options.UseBackColor = True
        Me.ColorITIRNO.Properties.Appearance.Options.UseBorderColor = True
        Me.ColorITIRNO.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorITIRNO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject49.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject49.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject49.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject49.Options.UseBackColor = True
        SerializableAppearanceObject49.Options.UseBorderColor = True
        SerializableAppearanceObject49.Options.UseForeColor = True
        Me.ColorITIRNO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, EditorButtonImageOptions19, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject49, SerializableAppearanceObject50, SerializableAppearanceObject51, SerializableAppearanceObject52, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ColorITIRNO.Size = New System.Drawing.Size(50, 20)
        Me.ColorITIRNO.StyleController = Me.LayoutControl1
        Me.ColorITIRNO.TabIndex = 21
        '
        'ColorITIRNoTX
        '
        Me.ColorITIRNoTX.EditValue = System.Drawing.Color.Empty
        Me.ColorITIRNoTX.Location = New System.Drawing.Point(309, 264)
        Me.ColorITIRNoTX.MaximumSize = New System.Drawing.Size(50, 0)
        Me.ColorITIRNoTX.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ColorITIRNoTX.Name = "ColorITIRNoTX"
        Me.ColorITIRNoTX.Properties.AllowFocused = False
        Me.ColorITIRNoTX.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ColorITIRNoTX.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ColorITIRNoTX.Properties.Appearance.Options.UseBackColor = True
        Me.ColorITIRNoTX.Properties.Appearance.Options.UseBorderColor = True
        Me.ColorITIRNoTX.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorITIRNoTX.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject53.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject53.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject53.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject53.Options.UseBackColor = True
        SerializableAppearanceObject53.Options.UseBorderColor = True
        SerializableAppearanceObject53.Options.UseForeColor = True
        Me.ColorITIRNoTX.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, EditorButtonImageOptions20, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject53, SerializableAppearanceObject54, SerializableAppearanceObject55, SerializableAppearanceObject56, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ColorITIRNoTX.Size = New System.Drawing.Size(50, 20)
        Me.ColorITIRNoTX.StyleController = Me.LayoutControl1
        Me.ColorITIRNoTX.TabIndex = 21
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(219, 264)
        Me.LabelControl10.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl10.MinimumSize = New System.Drawing.Size(86, 20)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(86, 20)
        Me.LabelControl10.StyleController = Me.LayoutControl1
        Me.LabelControl10.TabIndex = 22
        Me.LabelControl10.Text = " VISIBILITY"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(219, 288)
        Me.LabelControl11.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl11.MinimumSize = New System.Drawing.Size(86, 20)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(86, 20)
        Me.LabelControl11.StyleController = Me.LayoutControl1
        Me.LabelControl11.TabIndex = 22
        Me.LabelControl11.Text = " TRANSMISSION"
        '
        'ColorITIRTX
        '
        Me.ColorITIRTX.EditValue = System.Drawing.Color.Empty
        Me.ColorITIRTX.Location = New System.Drawing.Point(309, 288)
        Me.ColorITIRTX.MaximumSize = New System.Drawing.Size(50, 0)
        Me.ColorITIRTX.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ColorITIRTX.Name = "ColorITIRTX"
        Me.ColorITIRTX.Properties.AllowFocused = False
        Me.ColorITIRTX.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ColorITIRTX.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ColorITIRTX.Properties.Appearance.Options.UseBackColor = True
        Me.ColorITIRTX.Properties.Appearance.Options.UseBorderColor = True
        Me.ColorITIRTX.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorITIRTX.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject57.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject57.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject57.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject57.Options.UseBackColor = True
        SerializableAppearanceObject57.Options.UseBorderColor = True
        SerializableAppearanceObject57.Options.UseForeColor = True
        Me.ColorITIRTX.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, EditorButtonImageOptions21, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject57, SerializableAppearanceObject58, SerializableAppearanceObject59, SerializableAppearanceObject60, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ColorITIRTX.Size = New System.Drawing.Size(50, 20)
        Me.ColorITIRTX.StyleController = Me.LayoutControl1
        Me.ColorITIRTX.TabIndex = 21
        '
        'RefreshViewBtn
        '
        Me.RefreshViewBtn.AllowFocus = False
        Me.RefreshViewBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.RefreshViewBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RefreshViewBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RefreshViewBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.RefreshViewBtn.Appearance.Options.UseBackColor = True
        Me.RefreshViewBtn.Appearance.Options.UseBorderColor = True
        Me.RefreshViewBtn.Appearance.Options.UseFont = True
        Me.RefreshViewBtn.Appearance.Options.UseForeColor = True
        Me.RefreshViewBtn.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
        Me.RefreshViewBtn.AppearanceDisabled.BorderColor = System.Drawing.Color.SlateGray
        Me.RefreshViewBtn.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.RefreshViewBtn.AppearanceDisabled.Options.UseBackColor = True
        Me.RefreshViewBtn.AppearanceDisabled.Options.UseBorderColor = True
        Me.RefreshViewBtn.AppearanceDisabled.Options.UseForeColor = True
        Me.RefreshViewBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RefreshViewBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RefreshViewBtn.ImageOptions.ImageUri.Uri = "Refresh;Size16x16;GrayScaled"
        Me.RefreshViewBtn.Location = New System.Drawing.Point(62, 478)
        Me.RefreshViewBtn.MaximumSize = New System.Drawing.Size(0, 40)
        Me.RefreshViewBtn.MinimumSize = New System.Drawing.Size(0, 40)
        Me.RefreshViewBtn.Name = "RefreshViewBtn"
        Me.RefreshViewBtn.Size = New System.Drawing.Size(300, 40)
        Me.RefreshViewBtn.StyleController = Me.LayoutControl1
        Me.RefreshViewBtn.TabIndex = 17
        Me.RefreshViewBtn.Text = "GENERATE PICTURE"
        '
        'DaysToPlot
        '
        Me.DaysToPlot.Location = New System.Drawing.Point(219, 124)
        Me.DaysToPlot.MaximumSize = New System.Drawing.Size(58, 20)
        Me.DaysToPlot.MinimumSize = New System.Drawing.Size(140, 20)
        Me.DaysToPlot.Name = "DaysToPlot"
        Me.DaysToPlot.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DaysToPlot.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.DaysToPlot.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.DaysToPlot.Properties.Appearance.Options.UseBorderColor = True
        Me.DaysToPlot.Properties.Appearance.Options.UseFont = True
        Me.DaysToPlot.Properties.Appearance.Options.UseForeColor = True
        Me.DaysToPlot.Properties.Appearance.Options.UseTextOptions = True
        Me.DaysToPlot.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DaysToPlot.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DaysToPlot.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DaysToPlot.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DaysToPlot.Size = New System.Drawing.Size(140, 20)
        Me.DaysToPlot.StyleController = Me.LayoutControl1
        Me.DaysToPlot.TabIndex = 16
        '
        'Print
        '
        Me.Print.AllowFocus = False
        Me.Print.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Print.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.Appearance.ForeColor = System.Drawing.Color.White
        Me.Print.Appearance.Options.UseBackColor = True
        Me.Print.Appearance.Options.UseBorderColor = True
        Me.Print.Appearance.Options.UseFont = True
        Me.Print.Appearance.Options.UseForeColor = True
        Me.Print.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Print.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Print.AppearanceHovered.Options.UseBackColor = True
        Me.Print.AppearanceHovered.Options.UseForeColor = True
        Me.Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print.ImageOptions.Image = CType(resources.GetObject("Print.ImageOptions.Image"), System.Drawing.Image)
        Me.Print.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.Print.Location = New System.Drawing.Point(916, 2)
        Me.Print.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print.MinimumSize = New System.Drawing.Size(40, 40)
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(40, 40)
        Me.Print.StyleController = Me.LayoutControl1
        Me.Print.TabIndex = 12
        Me.Print.ToolTipTitle = "Click it to print the chart"
        '
        'Image
        '
        Me.Image.AllowFocus = False
        Me.Image.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Image.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Image.Appearance.ForeColor = System.Drawing.Color.White
        Me.Image.Appearance.Options.UseBackColor = True
        Me.Image.Appearance.Options.UseBorderColor = True
        Me.Image.Appearance.Options.UseFont = True
        Me.Image.Appearance.Options.UseForeColor = True
        Me.Image.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Image.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Image.AppearanceHovered.Options.UseBackColor = True
        Me.Image.AppearanceHovered.Options.UseForeColor = True
        Me.Image.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Image.ImageOptions.Image = CType(resources.GetObject("Image.ImageOptions.Image"), System.Drawing.Image)
        Me.Image.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.Image.Location = New System.Drawing.Point(916, 46)
        Me.Image.MinimumSize = New System.Drawing.Size(40, 40)
        Me.Image.Name = "Image"
        Me.Image.Size = New System.Drawing.Size(40, 40)
        Me.Image.StyleController = Me.LayoutControl1
        Me.Image.TabIndex = 12
        Me.Image.ToolTip = "Click it to export the chart in a .png file"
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
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGObserver, Me.LCGSettings, Me.LayoutControlItem3, Me.EmptySpaceItem1, Me.LayoutControlItem1, Me.EmptySpaceItem2, Me.EmptySpaceItem4, Me.LCIImage, Me.LCIPrint, Me.EmptySpaceItem5, Me.LCIProgressBar, Me.EmptySpaceItem6, Me.LCIExport})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGObserver
        '
        Me.LCGObserver.CustomizationFormText = "LCGObserver"
        Me.LCGObserver.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem28, Me.EmptySpaceItem8, Me.LCIGrid, Me.LCIZoom, Me.LCILongitude, Me.LCILatitude, Me.LCIAltitude, Me.LCIDays})
        Me.LCGObserver.Location = New System.Drawing.Point(60, 0)
        Me.LCGObserver.Name = "LCGObserver"
        Me.LCGObserver.OptionsItemText.TextToControlDistance = 5
        Me.LCGObserver.Size = New System.Drawing.Size(304, 149)
        Me.LCGObserver.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LabelControl2
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(144, 17)
        Me.LayoutControlItem5.Text = "LayoutControlItem4"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.LabelControl12
        Me.LayoutControlItem28.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem28.Location = New System.Drawing.Point(154, 0)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem28.Size = New System.Drawing.Size(144, 17)
        Me.LayoutControlItem28.Text = "LayoutControlItem4"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem28.TextVisible = False
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(144, 0)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(10, 143)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIGrid
        '
        Me.LCIGrid.Control = Me.Grid
        Me.LCIGrid.CustomizationFormText = "LayoutControlItem14"
        Me.LCIGrid.Location = New System.Drawing.Point(154, 17)
        Me.LCIGrid.MaxSize = New System.Drawing.Size(0, 42)
        Me.LCIGrid.MinSize = New System.Drawing.Size(62, 42)
        Me.LCIGrid.Name = "LCIGrid"
        Me.LCIGrid.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGrid.Size = New System.Drawing.Size(144, 42)
        Me.LCIGrid.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIGrid.Text = "Grid [deg]"
        Me.LCIGrid.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIGrid.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIZoom
        '
        Me.LCIZoom.Control = Me.Zoom
        Me.LCIZoom.CustomizationFormText = "LayoutControlItem14"
        Me.LCIZoom.Location = New System.Drawing.Point(154, 59)
        Me.LCIZoom.MaxSize = New System.Drawing.Size(0, 42)
        Me.LCIZoom.MinSize = New System.Drawing.Size(62, 42)
        Me.LCIZoom.Name = "LCIZoom"
        Me.LCIZoom.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIZoom.Size = New System.Drawing.Size(144, 42)
        Me.LCIZoom.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIZoom.Text = "Zoom Level"
        Me.LCIZoom.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIZoom.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCILongitude
        '
        Me.LCILongitude.Control = Me.Longitude
        Me.LCILongitude.CustomizationFormText = "LayoutControlItem14"
        Me.LCILongitude.Location = New System.Drawing.Point(0, 17)
        Me.LCILongitude.Name = "LCILongitude"
        Me.LCILongitude.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILongitude.Size = New System.Drawing.Size(144, 42)
        Me.LCILongitude.Text = "Longitude [deg]"
        Me.LCILongitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILongitude.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCILatitude
        '
        Me.LCILatitude.Control = Me.Latitude
        Me.LCILatitude.CustomizationFormText = "LayoutControlItem14"
        Me.LCILatitude.Location = New System.Drawing.Point(0, 59)
        Me.LCILatitude.Name = "LCILatitude"
        Me.LCILatitude.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILatitude.Size = New System.Drawing.Size(144, 42)
        Me.LCILatitude.Text = "Latitude [deg]"
        Me.LCILatitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILatitude.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIAltitude
        '
        Me.LCIAltitude.Control = Me.Altitude
        Me.LCIAltitude.CustomizationFormText = "LayoutControlItem14"
        Me.LCIAltitude.Location = New System.Drawing.Point(0, 101)
        Me.LCIAltitude.Name = "LCIAltitude"
        Me.LCIAltitude.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAltitude.Size = New System.Drawing.Size(144, 42)
        Me.LCIAltitude.Text = "Altitude [km]"
        Me.LCIAltitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAltitude.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIDays
        '
        Me.LCIDays.Control = Me.DaysToPlot
        Me.LCIDays.CustomizationFormText = "LayoutControlItem14"
        Me.LCIDays.Location = New System.Drawing.Point(154, 101)
        Me.LCIDays.MaxSize = New System.Drawing.Size(0, 42)
        Me.LCIDays.MinSize = New System.Drawing.Size(62, 42)
        Me.LCIDays.Name = "LCIDays"
        Me.LCIDays.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDays.Size = New System.Drawing.Size(144, 42)
        Me.LCIDays.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDays.Text = "Days To Plot"
        Me.LCIDays.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDays.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCGSettings
        '
        Me.LCGSettings.CustomizationFormText = "LCGSettings"
        Me.LCGSettings.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem11, Me.LayoutControlItem10, Me.LayoutControlItem9, Me.LayoutControlItem8, Me.LayoutControlItem13, Me.LayoutControlItem12, Me.EmptySpaceItem3, Me.LayoutControlItem18, Me.LayoutControlItem27, Me.LayoutControlItem26, Me.LayoutControlItem19, Me.LayoutControlItem21, Me.LayoutControlItem22, Me.LayoutControlItem24, Me.LayoutControlItem23, Me.LayoutControlItem25, Me.LCIChooseInterferer, Me.LayoutControlItem14, Me.LayoutControlItem16, Me.LayoutControlItem15, Me.LayoutControlItem17})
        Me.LCGSettings.Location = New System.Drawing.Point(60, 181)
        Me.LCGSettings.Name = "LCGSettings"
        Me.LCGSettings.OptionsItemText.TextToControlDistance = 5
        Me.LCGSettings.Size = New System.Drawing.Size(304, 180)
        Me.LCGSettings.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl1
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(144, 17)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.VictimRX
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 17)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(72, 37)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.VictimTX
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(72, 17)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(72, 37)
        Me.LayoutControlItem7.Text = "LayoutControlItem6"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.LabelControl4
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem11.Size = New System.Drawing.Size(90, 24)
        Me.LayoutControlItem11.Text = "LayoutControlItem9"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.ColorVTVRVisible
        Me.LayoutControlItem10.CustomizationFormText = "Not Visible"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(90, 78)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(54, 0)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.Text = "Not Visible"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.LabelControl3
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 54)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(90, 24)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.ColorVTVRNo
        Me.LayoutControlItem8.CustomizationFormText = "Not Visible"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(90, 54)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(54, 0)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.Text = "Not Visible"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.LabelControl5
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 102)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem13.Size = New System.Drawing.Size(90, 24)
        Me.LayoutControlItem13.Text = "LayoutControlItem9"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.ColorVTVRLink
        Me.LayoutControlItem12.CustomizationFormText = "Not Visible"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(90, 102)
        Me.LayoutControlItem12.MaxSize = New System.Drawing.Size(54, 0)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem12.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.Text = "Not Visible"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(144, 0)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(10, 174)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(10, 174)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(10, 174)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.LabelControl8
        Me.LayoutControlItem18.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(154, 0)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem18.Size = New System.Drawing.Size(144, 17)
        Me.LayoutControlItem18.Text = "LayoutControlItem4"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.InterfTX
        Me.LayoutControlItem27.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem27.Location = New System.Drawing.Point(154, 17)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem27.Size = New System.Drawing.Size(72, 37)
        Me.LayoutControlItem27.Text = "LayoutControlItem6"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextVisible = False
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.InterfRX
        Me.LayoutControlItem26.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem26.Location = New System.Drawing.Point(226, 17)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem26.Size = New System.Drawing.Size(72, 37)
        Me.LayoutControlItem26.Text = "LayoutControlItem6"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem26.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.ColorITIRNO
        Me.LayoutControlItem19.CustomizationFormText = "Not Visible"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(244, 54)
        Me.LayoutControlItem19.MaxSize = New System.Drawing.Size(54, 0)
        Me.LayoutControlItem19.MinSize = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem19.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem19.Text = "Not Visible"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.LabelControl9
        Me.LayoutControlItem21.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem21.Location = New System.Drawing.Point(154, 54)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem21.Size = New System.Drawing.Size(90, 24)
        Me.LayoutControlItem21.Text = "LayoutControlItem9"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextVisible = False
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.ColorITIRNoTX
        Me.LayoutControlItem22.CustomizationFormText = "Not Visible"
        Me.LayoutControlItem22.Location = New System.Drawing.Point(244, 78)
        Me.LayoutControlItem22.MaxSize = New System.Drawing.Size(54, 0)
        Me.LayoutControlItem22.MinSize = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem22.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem22.Text = "Not Visible"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextVisible = False
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.ColorITIRTX
        Me.LayoutControlItem24.CustomizationFormText = "Not Visible"
        Me.LayoutControlItem24.Location = New System.Drawing.Point(244, 102)
        Me.LayoutControlItem24.MaxSize = New System.Drawing.Size(54, 0)
        Me.LayoutControlItem24.MinSize = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem24.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem24.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem24.Text = "Not Visible"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextVisible = False
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.LabelControl10
        Me.LayoutControlItem23.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem23.Location = New System.Drawing.Point(154, 78)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem23.Size = New System.Drawing.Size(90, 24)
        Me.LayoutControlItem23.Text = "LayoutControlItem9"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextVisible = False
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.LabelControl11
        Me.LayoutControlItem25.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem25.Location = New System.Drawing.Point(154, 102)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem25.Size = New System.Drawing.Size(90, 24)
        Me.LayoutControlItem25.Text = "LayoutControlItem9"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextVisible = False
        '
        'LCIChooseInterferer
        '
        Me.LCIChooseInterferer.Control = Me.ChooseInterferer
        Me.LCIChooseInterferer.CustomizationFormText = "LCIChooseInterferer"
        Me.LCIChooseInterferer.Location = New System.Drawing.Point(154, 126)
        Me.LCIChooseInterferer.Name = "LCIChooseInterferer"
        Me.LCIChooseInterferer.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIChooseInterferer.Size = New System.Drawing.Size(144, 48)
        Me.LCIChooseInterferer.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChooseInterferer.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.ColorVTVRINTERF
        Me.LayoutControlItem14.CustomizationFormText = "Not Visible"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(90, 126)
        Me.LayoutControlItem14.MaxSize = New System.Drawing.Size(54, 0)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem14.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.Text = "Not Visible"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.ColorVTVRExcess
        Me.LayoutControlItem16.CustomizationFormText = "Not Visible"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(90, 150)
        Me.LayoutControlItem16.MaxSize = New System.Drawing.Size(54, 0)
        Me.LayoutControlItem16.MinSize = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem16.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem16.Text = "Not Visible"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.LabelControl6
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 126)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem15.Size = New System.Drawing.Size(90, 24)
        Me.LayoutControlItem15.Text = "LayoutControlItem9"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.LabelControl7
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 150)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem17.Size = New System.Drawing.Size(90, 24)
        Me.LayoutControlItem17.Text = "LayoutControlItem9"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.RefreshViewBtn
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(60, 476)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(304, 44)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(958, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(106, 550)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PictureBox1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(364, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(550, 550)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(60, 361)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(304, 71)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(60, 550)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIImage
        '
        Me.LCIImage.Control = Me.Image
        Me.LCIImage.CustomizationFormText = "LCISingleStep"
        Me.LCIImage.Location = New System.Drawing.Point(914, 44)
        Me.LCIImage.MaxSize = New System.Drawing.Size(44, 44)
        Me.LCIImage.MinSize = New System.Drawing.Size(44, 44)
        Me.LCIImage.Name = "LCIImage"
        Me.LCIImage.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIImage.Size = New System.Drawing.Size(44, 506)
        Me.LCIImage.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage.Text = "LCISingleStep"
        Me.LCIImage.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage.TextVisible = False
        '
        'LCIPrint
        '
        Me.LCIPrint.Control = Me.Print
        Me.LCIPrint.CustomizationFormText = "LCISingleStep"
        Me.LCIPrint.Location = New System.Drawing.Point(914, 0)
        Me.LCIPrint.MaxSize = New System.Drawing.Size(44, 44)
        Me.LCIPrint.MinSize = New System.Drawing.Size(44, 44)
        Me.LCIPrint.Name = "LCIPrint"
        Me.LCIPrint.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPrint.Size = New System.Drawing.Size(44, 44)
        Me.LCIPrint.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPrint.Text = "LCISingleStep"
        Me.LCIPrint.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPrint.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(60, 149)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(20, 30)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(304, 32)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIProgressBar
        '
        Me.LCIProgressBar.Control = Me.ProgressBarControl1
        Me.LCIProgressBar.Location = New System.Drawing.Point(61, 520)
        Me.LCIProgressBar.MaxSize = New System.Drawing.Size(303, 30)
        Me.LCIProgressBar.MinSize = New System.Drawing.Size(303, 30)
        Me.LCIProgressBar.Name = "LCIProgressBar"
        Me.LCIProgressBar.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 2, 2)
        Me.LCIProgressBar.Size = New System.Drawing.Size(303, 30)
        Me.LCIProgressBar.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIProgressBar.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIProgressBar.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(60, 520)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(1, 30)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ExportTS
        '
        Me.ExportTS.AllowFocus = False
        Me.ExportTS.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ExportTS.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.ExportTS.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportTS.Appearance.ForeColor = System.Drawing.Color.White
        Me.ExportTS.Appearance.Options.UseBackColor = True
        Me.ExportTS.Appearance.Options.UseBorderColor = True
        Me.ExportTS.Appearance.Options.UseFont = True
        Me.ExportTS.Appearance.Options.UseForeColor = True
        Me.ExportTS.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ExportTS.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ExportTS.AppearanceHovered.Options.UseBackColor = True
        Me.ExportTS.AppearanceHovered.Options.UseForeColor = True
        Me.ExportTS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExportTS.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ExportTS.ImageOptions.Image = CType(resources.GetObject("Image1.ImageOptions.Image"), System.Drawing.Image)
        Me.ExportTS.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ExportTS.Location = New System.Drawing.Point(62, 434)
        Me.ExportTS.MaximumSize = New System.Drawing.Size(299, 0)
        Me.ExportTS.MinimumSize = New System.Drawing.Size(299, 40)
        Me.ExportTS.Name = "ExportTS"
        Me.ExportTS.Size = New System.Drawing.Size(299, 40)
        Me.ExportTS.StyleController = Me.LayoutControl1
        Me.ExportTS.TabIndex = 12
        Me.ExportTS.Text = "EXPORT RAW INFORMATION"
        Me.ExportTS.ToolTip = "Click it to export the raw information in a .txt file"
        '
        'LCIExport
        '
        Me.LCIExport.Control = Me.ExportTS
        Me.LCIExport.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIExport.CustomizationFormText = "LCISingleStep"
        Me.LCIExport.Location = New System.Drawing.Point(60, 432)
        Me.LCIExport.MaxSize = New System.Drawing.Size(44, 44)
        Me.LCIExport.MinSize = New System.Drawing.Size(44, 44)
        Me.LCIExport.Name = "LCIExport"
        Me.LCIExport.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIExport.Size = New System.Drawing.Size(304, 44)
        Me.LCIExport.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIExport.Text = "LCISingleStep"
        Me.LCIExport.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIExport.TextVisible = False
        '
        'SphericalDisplayPost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 550)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "SphericalDisplayPost"
        Me.Text = "SphericalDisplayPost"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Latitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Altitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Longitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zoom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorVTVRVisible.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorVTVRNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorVTVRLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorVTVRINTERF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorVTVRExcess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChooseInterferer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorITIRNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorITIRNoTX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorITIRTX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DaysToPlot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGObserver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIZoom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILatitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChooseInterferer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIProgressBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIExport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
