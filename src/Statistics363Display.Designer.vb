<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Statistics363Display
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
        Dim Title1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Statistics363Display))
        Dim Title2 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Chart1 = New DevExpress.XtraCharts.ChartControl()
        Me.Print1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Image1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Chart2 = New DevExpress.XtraCharts.ChartControl()
        Me.Image2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Print2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ST = New DevExpress.XtraEditors.SimpleButton()
        Me.CT = New DevExpress.XtraEditors.SimpleButton()
        Me.ChooseLink = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCICHart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICHart1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIPrint1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIChooseLink = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICHart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICHart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPrint1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChooseLink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.Chart1)
        Me.LayoutControl1.Controls.Add(Me.Print1)
        Me.LayoutControl1.Controls.Add(Me.Image1)
        Me.LayoutControl1.Controls.Add(Me.Chart2)
        Me.LayoutControl1.Controls.Add(Me.Image2)
        Me.LayoutControl1.Controls.Add(Me.Print2)
        Me.LayoutControl1.Controls.Add(Me.ST)
        Me.LayoutControl1.Controls.Add(Me.CT)
        Me.LayoutControl1.Controls.Add(Me.ChooseLink)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Chart1
        '
        Me.Chart1.Legend.Name = "Default Legend"
        Me.Chart1.Location = New System.Drawing.Point(183, 41)
        Me.Chart1.MaximumSize = New System.Drawing.Size(700, 250)
        Me.Chart1.MinimumSize = New System.Drawing.Size(700, 250)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.Chart1.Size = New System.Drawing.Size(700, 250)
        Me.Chart1.TabIndex = 14
        Title1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Text = "363"
        Title1.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.Chart1.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {Title1})
        '
        'Print1
        '
        Me.Print1.AllowFocus = False
        Me.Print1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Print1.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print1.Appearance.ForeColor = System.Drawing.Color.White
        Me.Print1.Appearance.Options.UseBackColor = True
        Me.Print1.Appearance.Options.UseBorderColor = True
        Me.Print1.Appearance.Options.UseFont = True
        Me.Print1.Appearance.Options.UseForeColor = True
        Me.Print1.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Print1.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Print1.AppearanceHovered.Options.UseBackColor = True
        Me.Print1.AppearanceHovered.Options.UseBorderColor = True
        Me.Print1.AppearanceHovered.Options.UseForeColor = True
        Me.Print1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print1.ImageOptions.Image = CType(resources.GetObject("Print1.ImageOptions.Image"), System.Drawing.Image)
        Me.Print1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Print1.Location = New System.Drawing.Point(887, 41)
        Me.Print1.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print1.MinimumSize = New System.Drawing.Size(26, 26)
        Me.Print1.Name = "Print1"
        Me.Print1.Size = New System.Drawing.Size(26, 26)
        Me.Print1.StyleController = Me.LayoutControl1
        Me.Print1.TabIndex = 12
        Me.Print1.ToolTip = "Click it to print the chart"
        '
        'Image1
        '
        Me.Image1.AllowFocus = False
        Me.Image1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Image1.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Image1.Appearance.ForeColor = System.Drawing.Color.White
        Me.Image1.Appearance.Options.UseBackColor = True
        Me.Image1.Appearance.Options.UseBorderColor = True
        Me.Image1.Appearance.Options.UseFont = True
        Me.Image1.Appearance.Options.UseForeColor = True
        Me.Image1.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Image1.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Image1.AppearanceHovered.Options.UseBackColor = True
        Me.Image1.AppearanceHovered.Options.UseBorderColor = True
        Me.Image1.AppearanceHovered.Options.UseForeColor = True
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Image1.ImageOptions.Image = CType(resources.GetObject("Image1.ImageOptions.Image"), System.Drawing.Image)
        Me.Image1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Image1.Location = New System.Drawing.Point(887, 71)
        Me.Image1.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Image1.MinimumSize = New System.Drawing.Size(26, 26)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(26, 26)
        Me.Image1.StyleController = Me.LayoutControl1
        Me.Image1.TabIndex = 12
        Me.Image1.ToolTip = "click it to export the chart in a .png file"
        '
        'Chart2
        '
        Me.Chart2.Legend.Name = "Default Legend"
        Me.Chart2.Location = New System.Drawing.Point(183, 295)
        Me.Chart2.MaximumSize = New System.Drawing.Size(700, 250)
        Me.Chart2.MinimumSize = New System.Drawing.Size(700, 250)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.Chart2.Size = New System.Drawing.Size(700, 250)
        Me.Chart2.TabIndex = 14
        Title2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Text = "363"
        Title2.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.Chart2.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {Title2})
        '
        'Image2
        '
        Me.Image2.AllowFocus = False
        Me.Image2.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Image2.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Image2.Appearance.ForeColor = System.Drawing.Color.White
        Me.Image2.Appearance.Options.UseBackColor = True
        Me.Image2.Appearance.Options.UseBorderColor = True
        Me.Image2.Appearance.Options.UseFont = True
        Me.Image2.Appearance.Options.UseForeColor = True
        Me.Image2.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Image2.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Image2.AppearanceHovered.Options.UseBackColor = True
        Me.Image2.AppearanceHovered.Options.UseBorderColor = True
        Me.Image2.AppearanceHovered.Options.UseForeColor = True
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image2.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Image2.ImageOptions.Image = CType(resources.GetObject("Image2.ImageOptions.Image"), System.Drawing.Image)
        Me.Image2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Image2.Location = New System.Drawing.Point(887, 325)
        Me.Image2.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Image2.MinimumSize = New System.Drawing.Size(26, 26)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(26, 26)
        Me.Image2.StyleController = Me.LayoutControl1
        Me.Image2.TabIndex = 12
        Me.Image2.ToolTip = "Click it to export the chart in a .png file"
        '
        'Print2
        '
        Me.Print2.AllowFocus = False
        Me.Print2.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Print2.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print2.Appearance.ForeColor = System.Drawing.Color.White
        Me.Print2.Appearance.Options.UseBackColor = True
        Me.Print2.Appearance.Options.UseBorderColor = True
        Me.Print2.Appearance.Options.UseFont = True
        Me.Print2.Appearance.Options.UseForeColor = True
        Me.Print2.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Print2.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Print2.AppearanceHovered.Options.UseBackColor = True
        Me.Print2.AppearanceHovered.Options.UseBorderColor = True
        Me.Print2.AppearanceHovered.Options.UseForeColor = True
        Me.Print2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print2.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print2.ImageOptions.Image = CType(resources.GetObject("Print2.ImageOptions.Image"), System.Drawing.Image)
        Me.Print2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Print2.Location = New System.Drawing.Point(887, 295)
        Me.Print2.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print2.MinimumSize = New System.Drawing.Size(26, 26)
        Me.Print2.Name = "Print2"
        Me.Print2.Size = New System.Drawing.Size(26, 26)
        Me.Print2.StyleController = Me.LayoutControl1
        Me.Print2.TabIndex = 12
        Me.Print2.ToolTip = "Click it to print the chart"
        '
        'ST
        '
        Me.ST.AllowFocus = False
        Me.ST.Appearance.BackColor = System.Drawing.Color.White
        Me.ST.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ST.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ST.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ST.Appearance.Options.UseBackColor = True
        Me.ST.Appearance.Options.UseBorderColor = True
        Me.ST.Appearance.Options.UseFont = True
        Me.ST.Appearance.Options.UseForeColor = True
        Me.ST.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ST.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.ST.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ST.AppearanceHovered.Options.UseBackColor = True
        Me.ST.AppearanceHovered.Options.UseBorderColor = True
        Me.ST.AppearanceHovered.Options.UseForeColor = True
        Me.ST.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ST.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ST.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.ST.Location = New System.Drawing.Point(887, 133)
        Me.ST.MaximumSize = New System.Drawing.Size(26, 26)
        Me.ST.MinimumSize = New System.Drawing.Size(26, 26)
        Me.ST.Name = "ST"
        Me.ST.Size = New System.Drawing.Size(26, 26)
        Me.ST.StyleController = Me.LayoutControl1
        Me.ST.TabIndex = 12
        Me.ST.Text = "ST"
        '
        'CT
        '
        Me.CT.AllowFocus = False
        Me.CT.Appearance.BackColor = System.Drawing.Color.White
        Me.CT.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CT.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CT.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CT.Appearance.Options.UseBackColor = True
        Me.CT.Appearance.Options.UseBorderColor = True
        Me.CT.Appearance.Options.UseFont = True
        Me.CT.Appearance.Options.UseForeColor = True
        Me.CT.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.CT.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.CT.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CT.AppearanceHovered.Options.UseBackColor = True
        Me.CT.AppearanceHovered.Options.UseBorderColor = True
        Me.CT.AppearanceHovered.Options.UseForeColor = True
        Me.CT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CT.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CT.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CT.Location = New System.Drawing.Point(887, 103)
        Me.CT.MaximumSize = New System.Drawing.Size(26, 26)
        Me.CT.MinimumSize = New System.Drawing.Size(26, 26)
        Me.CT.Name = "CT"
        Me.CT.Size = New System.Drawing.Size(26, 26)
        Me.CT.StyleController = Me.LayoutControl1
        Me.CT.TabIndex = 12
        Me.CT.Text = "CT"
        '
        'ChooseLink
        '
        Me.ChooseLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChooseLink.EditValue = "Choose interferer/aggregated"
        Me.ChooseLink.Location = New System.Drawing.Point(300, 11)
        Me.ChooseLink.MaximumSize = New System.Drawing.Size(0, 26)
        Me.ChooseLink.MinimumSize = New System.Drawing.Size(130, 26)
        Me.ChooseLink.Name = "ChooseLink"
        Me.ChooseLink.Properties.AllowFocused = False
        Me.ChooseLink.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ChooseLink.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ChooseLink.Properties.Appearance.Options.UseBorderColor = True
        Me.ChooseLink.Properties.Appearance.Options.UseForeColor = True
        Me.ChooseLink.Properties.Appearance.Options.UseTextOptions = True
        Me.ChooseLink.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChooseLink.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.ChooseLink.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.ChooseLink.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ChooseLink.Size = New System.Drawing.Size(464, 26)
        Me.ChooseLink.StyleController = Me.LayoutControl1
        Me.ChooseLink.TabIndex = 15
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCICHart, Me.EmptySpaceItem3, Me.EmptySpaceItem2, Me.LCIPrint, Me.LCIImage, Me.LCICHart1, Me.LCIImage1, Me.EmptySpaceItem1, Me.EmptySpaceItem4, Me.LCIPrint1, Me.LCIImage2, Me.LCIImage3, Me.EmptySpaceItem5, Me.LCIChooseLink, Me.EmptySpaceItem7, Me.EmptySpaceItem6})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCICHart
        '
        Me.LCICHart.Control = Me.Chart1
        Me.LCICHart.CustomizationFormText = "LayoutControlItem1"
        Me.LCICHart.Location = New System.Drawing.Point(181, 39)
        Me.LCICHart.MaxSize = New System.Drawing.Size(0, 254)
        Me.LCICHart.MinSize = New System.Drawing.Size(704, 254)
        Me.LCICHart.Name = "LCICHart"
        Me.LCICHart.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICHart.Size = New System.Drawing.Size(704, 254)
        Me.LCICHart.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICHart.Text = "LayoutControlItem1"
        Me.LCICHart.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICHart.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(915, 39)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(149, 510)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(149, 510)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(149, 510)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 39)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(181, 560)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(181, 510)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(181, 510)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIPrint
        '
        Me.LCIPrint.Control = Me.Print1
        Me.LCIPrint.CustomizationFormText = "LCISingleStep"
        Me.LCIPrint.Location = New System.Drawing.Point(885, 39)
        Me.LCIPrint.MaxSize = New System.Drawing.Size(30, 30)
        Me.LCIPrint.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIPrint.Name = "LCIPrint"
        Me.LCIPrint.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPrint.Size = New System.Drawing.Size(30, 30)
        Me.LCIPrint.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPrint.Text = "LCISingleStep"
        Me.LCIPrint.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPrint.TextVisible = False
        '
        'LCIImage
        '
        Me.LCIImage.Control = Me.Image1
        Me.LCIImage.CustomizationFormText = "LCISingleStep"
        Me.LCIImage.Location = New System.Drawing.Point(885, 69)
        Me.LCIImage.MaxSize = New System.Drawing.Size(30, 30)
        Me.LCIImage.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIImage.Name = "LCIImage"
        Me.LCIImage.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIImage.Size = New System.Drawing.Size(30, 30)
        Me.LCIImage.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage.Text = "LCISingleStep"
        Me.LCIImage.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage.TextVisible = False
        '
        'LCICHart1
        '
        Me.LCICHart1.Control = Me.Chart2
        Me.LCICHart1.CustomizationFormText = "LayoutControlItem1"
        Me.LCICHart1.Location = New System.Drawing.Point(181, 293)
        Me.LCICHart1.MinSize = New System.Drawing.Size(704, 254)
        Me.LCICHart1.Name = "LCICHart1"
        Me.LCICHart1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICHart1.Size = New System.Drawing.Size(704, 256)
        Me.LCICHart1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICHart1.Text = "LayoutControlItem1"
        Me.LCICHart1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICHart1.TextVisible = False
        '
        'LCIImage1
        '
        Me.LCIImage1.Control = Me.Image2
        Me.LCIImage1.CustomizationFormText = "LCISingleStep"
        Me.LCIImage1.Location = New System.Drawing.Point(885, 323)
        Me.LCIImage1.MaxSize = New System.Drawing.Size(30, 30)
        Me.LCIImage1.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIImage1.Name = "LCIImage1"
        Me.LCIImage1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIImage1.Size = New System.Drawing.Size(30, 30)
        Me.LCIImage1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage1.Text = "LCISingleStep"
        Me.LCIImage1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(885, 99)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 2)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(10, 2)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(30, 2)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(885, 353)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(30, 196)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(30, 196)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(30, 196)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIPrint1
        '
        Me.LCIPrint1.Control = Me.Print2
        Me.LCIPrint1.CustomizationFormText = "LCISingleStep"
        Me.LCIPrint1.Location = New System.Drawing.Point(885, 293)
        Me.LCIPrint1.MaxSize = New System.Drawing.Size(30, 30)
        Me.LCIPrint1.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIPrint1.Name = "LCIPrint1"
        Me.LCIPrint1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPrint1.Size = New System.Drawing.Size(30, 30)
        Me.LCIPrint1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPrint1.Text = "LCISingleStep"
        Me.LCIPrint1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPrint1.TextVisible = False
        '
        'LCIImage2
        '
        Me.LCIImage2.Control = Me.ST
        Me.LCIImage2.CustomizationFormText = "LCISingleStep"
        Me.LCIImage2.Location = New System.Drawing.Point(885, 131)
        Me.LCIImage2.MaxSize = New System.Drawing.Size(30, 30)
        Me.LCIImage2.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIImage2.Name = "LCIImage2"
        Me.LCIImage2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIImage2.Size = New System.Drawing.Size(30, 30)
        Me.LCIImage2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage2.Text = "LCISingleStep"
        Me.LCIImage2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage2.TextVisible = False
        '
        'LCIImage3
        '
        Me.LCIImage3.Control = Me.CT
        Me.LCIImage3.CustomizationFormText = "LCISingleStep"
        Me.LCIImage3.Location = New System.Drawing.Point(885, 101)
        Me.LCIImage3.MaxSize = New System.Drawing.Size(30, 30)
        Me.LCIImage3.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIImage3.Name = "LCIImage3"
        Me.LCIImage3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIImage3.Size = New System.Drawing.Size(30, 30)
        Me.LCIImage3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage3.Text = "LCISingleStep"
        Me.LCIImage3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage3.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(885, 161)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(30, 132)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIChooseLink
        '
        Me.LCIChooseLink.Control = Me.ChooseLink
        Me.LCIChooseLink.CustomizationFormText = "Chose link"
        Me.LCIChooseLink.Location = New System.Drawing.Point(0, 9)
        Me.LCIChooseLink.MinSize = New System.Drawing.Size(134, 30)
        Me.LCIChooseLink.Name = "LCIChooseLink"
        Me.LCIChooseLink.Padding = New DevExpress.XtraLayout.Utils.Padding(300, 300, 2, 2)
        Me.LCIChooseLink.Size = New System.Drawing.Size(1064, 30)
        Me.LCIChooseLink.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIChooseLink.Text = "Chose link"
        Me.LCIChooseLink.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIChooseLink.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChooseLink.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem7.MinSize = New System.Drawing.Size(110, 1)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(1064, 9)
        Me.EmptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 549)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(110, 1)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(1064, 1)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'Statistics363Display
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 550)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "Statistics363Display"
        Me.Text = "Statistics363Display"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICHart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICHart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPrint1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChooseLink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Chart1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LCICHart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents Print1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Image1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIImage As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Chart2 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LCICHart1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Image2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIImage1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Print2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIPrint1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ST As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CT As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIImage2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIImage3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ChooseLink As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIChooseLink As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
End Class
