<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UDAntennaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UDAntennaForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.WarningLabel = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.AntennaPattern = New DevExpress.XtraCharts.ChartControl()
        Me.AcceptData = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelTop = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.EarthCentreBtn = New DevExpress.XtraEditors.CheckButton()
        Me.SteerableBtn = New DevExpress.XtraEditors.CheckButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIWarningLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SaveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LoadButton = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AntennaPattern, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIWarningLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.WarningLabel)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.AntennaPattern)
        Me.LayoutControl1.Controls.Add(Me.AcceptData)
        Me.LayoutControl1.Controls.Add(Me.LabelTop)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl1.Controls.Add(Me.EarthCentreBtn)
        Me.LayoutControl1.Controls.Add(Me.SteerableBtn)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(628, 477)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'WarningLabel
        '
        Me.WarningLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.WarningLabel.Appearance.Options.UseFont = True
        Me.WarningLabel.Appearance.Options.UseTextOptions = True
        Me.WarningLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.WarningLabel.Location = New System.Drawing.Point(2, 316)
        Me.WarningLabel.MaximumSize = New System.Drawing.Size(200, 40)
        Me.WarningLabel.MinimumSize = New System.Drawing.Size(200, 40)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Size = New System.Drawing.Size(200, 40)
        Me.WarningLabel.StyleController = Me.LayoutControl1
        Me.WarningLabel.TabIndex = 24
        Me.WarningLabel.Text = "LabelControl1"
        '
        'GridControl1
        '
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl1.Location = New System.Drawing.Point(2, 26)
        Me.GridControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MaximumSize = New System.Drawing.Size(140, 0)
        Me.GridControl1.MinimumSize = New System.Drawing.Size(200, 0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(200, 286)
        Me.GridControl1.TabIndex = 23
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.ActiveFilterEnabled = False
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.SteelBlue
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.SlateGray
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Row.Options.UseTextOptions = True
        Me.GridView1.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.SteelBlue
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.TopNewRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridView1.Appearance.TopNewRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.TopNewRow.Options.UseBackColor = True
        Me.GridView1.Appearance.TopNewRow.Options.UseForeColor = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowColumnResizing = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowQuickHideColumns = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsLayout.Columns.AddNewColumns = False
        Me.GridView1.OptionsLayout.Columns.RemoveOldColumns = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'AntennaPattern
        '
        Me.AntennaPattern.Legend.Name = "Default Legend"
        Me.AntennaPattern.Location = New System.Drawing.Point(206, 26)
        Me.AntennaPattern.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.AntennaPattern.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AntennaPattern.Name = "AntennaPattern"
        Me.AntennaPattern.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.AntennaPattern.Size = New System.Drawing.Size(420, 406)
        Me.AntennaPattern.TabIndex = 4
        '
        'AcceptData
        '
        Me.AcceptData.AllowFocus = False
        Me.AcceptData.Appearance.BackColor = System.Drawing.Color.ForestGreen
        Me.AcceptData.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.AcceptData.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptData.Appearance.ForeColor = System.Drawing.Color.White
        Me.AcceptData.Appearance.Options.UseBackColor = True
        Me.AcceptData.Appearance.Options.UseBorderColor = True
        Me.AcceptData.Appearance.Options.UseFont = True
        Me.AcceptData.Appearance.Options.UseForeColor = True
        Me.AcceptData.AppearanceHovered.BackColor = System.Drawing.Color.DarkGreen
        Me.AcceptData.AppearanceHovered.Options.UseBackColor = True
        Me.AcceptData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AcceptData.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AcceptData.ImageOptions.Image = CType(resources.GetObject("AcceptData.ImageOptions.Image"), System.Drawing.Image)
        Me.AcceptData.Location = New System.Drawing.Point(2, 436)
        Me.AcceptData.Name = "AcceptData"
        Me.AcceptData.Size = New System.Drawing.Size(624, 38)
        Me.AcceptData.StyleController = Me.LayoutControl1
        Me.AcceptData.TabIndex = 21
        Me.AcceptData.Text = "ACCEPT DATA"
        '
        'LabelTop
        '
        Me.LabelTop.Appearance.BackColor = System.Drawing.Color.Teal
        Me.LabelTop.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelTop.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelTop.Appearance.Options.UseBackColor = True
        Me.LabelTop.Appearance.Options.UseFont = True
        Me.LabelTop.Appearance.Options.UseForeColor = True
        Me.LabelTop.Appearance.Options.UseTextOptions = True
        Me.LabelTop.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelTop.Location = New System.Drawing.Point(2, 2)
        Me.LabelTop.MinimumSize = New System.Drawing.Size(624, 20)
        Me.LabelTop.Name = "LabelTop"
        Me.LabelTop.Size = New System.Drawing.Size(624, 20)
        Me.LabelTop.StyleController = Me.LayoutControl1
        Me.LabelTop.TabIndex = 22
        Me.LabelTop.Text = "LabelControl3"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowFocus = False
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseBorderColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.SimpleButton1.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.SimpleButton1.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton1.AppearanceHovered.Options.UseBorderColor = True
        Me.SimpleButton1.AppearanceHovered.Options.UseFont = True
        Me.SimpleButton1.AppearanceHovered.Options.UseForeColor = True
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(104, 410)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(98, 22)
        Me.SimpleButton1.StyleController = Me.LayoutControl1
        Me.SimpleButton1.TabIndex = 21
        Me.SimpleButton1.Text = "SAVE"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.AllowFocus = False
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.White
        Me.SimpleButton2.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseBorderColor = True
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.SimpleButton2.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.SimpleButton2.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SimpleButton2.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton2.AppearanceHovered.Options.UseBorderColor = True
        Me.SimpleButton2.AppearanceHovered.Options.UseFont = True
        Me.SimpleButton2.AppearanceHovered.Options.UseForeColor = True
        Me.SimpleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton2.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(2, 410)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(98, 22)
        Me.SimpleButton2.StyleController = Me.LayoutControl1
        Me.SimpleButton2.TabIndex = 21
        Me.SimpleButton2.Text = "LOAD"
        '
        'EarthCentreBtn
        '
        Me.EarthCentreBtn.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EarthCentreBtn.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.EarthCentreBtn.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.EarthCentreBtn.Appearance.Options.UseBackColor = True
        Me.EarthCentreBtn.Appearance.Options.UseBorderColor = True
        Me.EarthCentreBtn.Appearance.Options.UseForeColor = True
        Me.EarthCentreBtn.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.EarthCentreBtn.AppearanceDisabled.BorderColor = System.Drawing.Color.SteelBlue
        Me.EarthCentreBtn.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.EarthCentreBtn.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.EarthCentreBtn.AppearanceDisabled.Options.UseBackColor = True
        Me.EarthCentreBtn.AppearanceDisabled.Options.UseBorderColor = True
        Me.EarthCentreBtn.AppearanceDisabled.Options.UseFont = True
        Me.EarthCentreBtn.AppearanceDisabled.Options.UseForeColor = True
        Me.EarthCentreBtn.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.EarthCentreBtn.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.EarthCentreBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.EarthCentreBtn.AppearanceHovered.Options.UseBackColor = True
        Me.EarthCentreBtn.AppearanceHovered.Options.UseFont = True
        Me.EarthCentreBtn.AppearanceHovered.Options.UseForeColor = True
        Me.EarthCentreBtn.AppearancePressed.BackColor = System.Drawing.Color.SlateGray
        Me.EarthCentreBtn.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.EarthCentreBtn.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.EarthCentreBtn.AppearancePressed.Options.UseBackColor = True
        Me.EarthCentreBtn.AppearancePressed.Options.UseFont = True
        Me.EarthCentreBtn.AppearancePressed.Options.UseForeColor = True
        Me.EarthCentreBtn.Checked = True
        Me.EarthCentreBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EarthCentreBtn.Location = New System.Drawing.Point(104, 360)
        Me.EarthCentreBtn.MaximumSize = New System.Drawing.Size(200, 36)
        Me.EarthCentreBtn.MinimumSize = New System.Drawing.Size(96, 36)
        Me.EarthCentreBtn.Name = "EarthCentreBtn"
        Me.EarthCentreBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.EarthCentreBtn.Size = New System.Drawing.Size(98, 36)
        Me.EarthCentreBtn.StyleController = Me.LayoutControl1
        Me.EarthCentreBtn.TabIndex = 13
        Me.EarthCentreBtn.Text = "TOWARDS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EARTH CENTER"
        Me.EarthCentreBtn.ToolTip = "The antenna will maintain the pointing towards Earth center"
        '
        'SteerableBtn
        '
        Me.SteerableBtn.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SteerableBtn.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.SteerableBtn.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.SteerableBtn.Appearance.Options.UseBackColor = True
        Me.SteerableBtn.Appearance.Options.UseBorderColor = True
        Me.SteerableBtn.Appearance.Options.UseForeColor = True
        Me.SteerableBtn.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.SteerableBtn.AppearanceDisabled.BorderColor = System.Drawing.Color.SteelBlue
        Me.SteerableBtn.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SteerableBtn.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.SteerableBtn.AppearanceDisabled.Options.UseBackColor = True
        Me.SteerableBtn.AppearanceDisabled.Options.UseBorderColor = True
        Me.SteerableBtn.AppearanceDisabled.Options.UseFont = True
        Me.SteerableBtn.AppearanceDisabled.Options.UseForeColor = True
        Me.SteerableBtn.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.SteerableBtn.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SteerableBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SteerableBtn.AppearanceHovered.Options.UseBackColor = True
        Me.SteerableBtn.AppearanceHovered.Options.UseFont = True
        Me.SteerableBtn.AppearanceHovered.Options.UseForeColor = True
        Me.SteerableBtn.AppearancePressed.BackColor = System.Drawing.Color.SlateGray
        Me.SteerableBtn.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SteerableBtn.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.SteerableBtn.AppearancePressed.Options.UseBackColor = True
        Me.SteerableBtn.AppearancePressed.Options.UseFont = True
        Me.SteerableBtn.AppearancePressed.Options.UseForeColor = True
        Me.SteerableBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SteerableBtn.Location = New System.Drawing.Point(2, 360)
        Me.SteerableBtn.MaximumSize = New System.Drawing.Size(200, 36)
        Me.SteerableBtn.MinimumSize = New System.Drawing.Size(96, 36)
        Me.SteerableBtn.Name = "SteerableBtn"
        Me.SteerableBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.SteerableBtn.Size = New System.Drawing.Size(98, 36)
        Me.SteerableBtn.StyleController = Me.LayoutControl1
        Me.SteerableBtn.TabIndex = 13
        Me.SteerableBtn.Text = "STEERABLE"
        Me.SteerableBtn.ToolTipTitle = "The antenna will maintain the pointing towards the space/Earth station that is co" &
    "mmunicating with"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem7, Me.LayoutControlItem9, Me.LayoutControlItem2, Me.LayoutControlItem6, Me.LayoutControlItem8, Me.LCIWarningLabel, Me.LayoutControlItem5, Me.LayoutControlItem4, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(628, 477)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.AntennaPattern
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(204, 24)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(424, 410)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(424, 410)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(424, 410)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.AcceptData
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 434)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(628, 43)
        Me.LayoutControlItem7.Text = "LayoutControlItem6"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.LabelTop
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(628, 24)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GridControl1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(204, 290)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.SimpleButton2
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 408)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(102, 26)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.SimpleButton1
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(102, 408)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(102, 26)
        Me.LayoutControlItem8.Text = "LayoutControlItem6"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LCIWarningLabel
        '
        Me.LCIWarningLabel.Control = Me.WarningLabel
        Me.LCIWarningLabel.Location = New System.Drawing.Point(0, 314)
        Me.LCIWarningLabel.Name = "LCIWarningLabel"
        Me.LCIWarningLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIWarningLabel.Size = New System.Drawing.Size(204, 44)
        Me.LCIWarningLabel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIWarningLabel.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.SteerableBtn
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 358)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(102, 40)
        Me.LayoutControlItem5.Text = "LayoutControlItem1"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.EarthCentreBtn
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(102, 358)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(102, 40)
        Me.LayoutControlItem4.Text = "LayoutControlItem1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 398)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(204, 10)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(204, 10)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(204, 10)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'SaveButton
        '
        Me.SaveButton.AllowFocus = False
        Me.SaveButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SaveButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.SaveButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.SaveButton.Appearance.Options.UseBackColor = True
        Me.SaveButton.Appearance.Options.UseBorderColor = True
        Me.SaveButton.Appearance.Options.UseFont = True
        Me.SaveButton.Appearance.Options.UseForeColor = True
        Me.SaveButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkGreen
        Me.SaveButton.AppearanceHovered.Options.UseBackColor = True
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SaveButton.ImageOptions.Image = CType(resources.GetObject("SaveButton.ImageOptions.Image"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(116, 29)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(107, 22)
        Me.SaveButton.TabIndex = 21
        Me.SaveButton.Text = "SAVE"
        '
        'LoadButton
        '
        Me.LoadButton.AllowFocus = False
        Me.LoadButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LoadButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.LoadButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.LoadButton.Appearance.Options.UseBackColor = True
        Me.LoadButton.Appearance.Options.UseBorderColor = True
        Me.LoadButton.Appearance.Options.UseFont = True
        Me.LoadButton.Appearance.Options.UseForeColor = True
        Me.LoadButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkGreen
        Me.LoadButton.AppearanceHovered.Options.UseBackColor = True
        Me.LoadButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LoadButton.ImageOptions.Image = CType(resources.GetObject("LoadButton.ImageOptions.Image"), System.Drawing.Image)
        Me.LoadButton.Location = New System.Drawing.Point(5, 29)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(107, 22)
        Me.LoadButton.TabIndex = 21
        Me.LoadButton.Text = "LOAD"
        '
        'UDAntennaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(628, 477)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "UDAntennaForm"
        Me.Text = "User Design Antenna"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AntennaPattern, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIWarningLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents AntennaPattern As DevExpress.XtraCharts.ChartControl
    Friend WithEvents AcceptData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LoadButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents WarningLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIWarningLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EarthCentreBtn As DevExpress.XtraEditors.CheckButton
    Friend WithEvents SteerableBtn As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
