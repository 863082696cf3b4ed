<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FDPDisplay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FDPDisplay))
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView7 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Print = New DevExpress.XtraEditors.SimpleButton()
        Me.Excel = New DevExpress.XtraEditors.SimpleButton()
        Me.Image = New DevExpress.XtraEditors.SimpleButton()
        Me.Chart = New DevExpress.XtraCharts.ChartControl()
        Me.ChooseLink = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCICHart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGActions = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICSV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIChooseLink = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICHart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICSV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChooseLink, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.Print)
        Me.LayoutControl1.Controls.Add(Me.Excel)
        Me.LayoutControl1.Controls.Add(Me.Image)
        Me.LayoutControl1.Controls.Add(Me.Chart)
        Me.LayoutControl1.Controls.Add(Me.ChooseLink)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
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
        Me.Print.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Print.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Print.AppearanceHovered.Options.UseBackColor = True
        Me.Print.AppearanceHovered.Options.UseBorderColor = True
        Me.Print.AppearanceHovered.Options.UseForeColor = True
        Me.Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print.ImageOptions.Image = CType(resources.GetObject("Print.ImageOptions.Image"), System.Drawing.Image)
        Me.Print.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Print.Location = New System.Drawing.Point(901, 42)
        Me.Print.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print.MinimumSize = New System.Drawing.Size(26, 26)
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(26, 26)
        Me.Print.StyleController = Me.LayoutControl1
        Me.Print.TabIndex = 12
        Me.Print.ToolTip = "Click it to print the chart"
        '
        'Excel
        '
        Me.Excel.AllowFocus = False
        Me.Excel.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Excel.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Excel.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Excel.Appearance.ForeColor = System.Drawing.Color.White
        Me.Excel.Appearance.Options.UseBackColor = True
        Me.Excel.Appearance.Options.UseBorderColor = True
        Me.Excel.Appearance.Options.UseFont = True
        Me.Excel.Appearance.Options.UseForeColor = True
        Me.Excel.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Excel.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Excel.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Excel.AppearanceHovered.Options.UseBackColor = True
        Me.Excel.AppearanceHovered.Options.UseBorderColor = True
        Me.Excel.AppearanceHovered.Options.UseForeColor = True
        Me.Excel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Excel.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Excel.ImageOptions.Image = CType(resources.GetObject("Excel.ImageOptions.Image"), System.Drawing.Image)
        Me.Excel.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Excel.Location = New System.Drawing.Point(901, 102)
        Me.Excel.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Excel.MinimumSize = New System.Drawing.Size(26, 26)
        Me.Excel.Name = "Excel"
        Me.Excel.Size = New System.Drawing.Size(26, 26)
        Me.Excel.StyleController = Me.LayoutControl1
        Me.Excel.TabIndex = 12
        Me.Excel.ToolTip = "Export the values as a .txt file"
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
        Me.Image.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Image.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Image.AppearanceHovered.Options.UseBackColor = True
        Me.Image.AppearanceHovered.Options.UseBorderColor = True
        Me.Image.AppearanceHovered.Options.UseForeColor = True
        Me.Image.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Image.ImageOptions.Image = CType(resources.GetObject("Image.ImageOptions.Image"), System.Drawing.Image)
        Me.Image.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Image.Location = New System.Drawing.Point(901, 72)
        Me.Image.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Image.MinimumSize = New System.Drawing.Size(26, 26)
        Me.Image.Name = "Image"
        Me.Image.Size = New System.Drawing.Size(26, 26)
        Me.Image.StyleController = Me.LayoutControl1
        Me.Image.TabIndex = 12
        Me.Image.ToolTip = "Click it to export the chart in a .png file"
        '
        'Chart
        '
        XyDiagram1.AxisX.GridLines.MinorVisible = True
        XyDiagram1.AxisX.GridLines.Visible = True
        XyDiagram1.AxisX.Title.Text = "Azimuth Angle [deg]"
        XyDiagram1.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.Title.Text = "Io/No [dB]"
        XyDiagram1.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.Chart.Diagram = XyDiagram1
        Me.Chart.Legend.Name = "Default Legend"
        Me.Chart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.Chart.Location = New System.Drawing.Point(197, 42)
        Me.Chart.MaximumSize = New System.Drawing.Size(700, 380)
        Me.Chart.MinimumSize = New System.Drawing.Size(700, 400)
        Me.Chart.Name = "Chart"
        Series2.Name = "FDPvalues"
        Series2.ShowInLegend = False
        LineSeriesView7.Color = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(125, Byte), Integer))
        LineSeriesView7.LineMarkerOptions.Color = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(189, Byte), Integer))
        LineSeriesView7.LineMarkerOptions.Size = 5
        LineSeriesView7.MarkerVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series2.View = LineSeriesView7
        Me.Chart.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        Me.Chart.Size = New System.Drawing.Size(700, 400)
        Me.Chart.TabIndex = 14
        ChartTitle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartTitle1.Text = "Fractional Degradation Performance"
        ChartTitle1.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.Chart.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
        '
        'ChooseLink
        '
        Me.ChooseLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChooseLink.EditValue = "Choose interferer/aggregated"
        Me.ChooseLink.Location = New System.Drawing.Point(395, 12)
        Me.ChooseLink.MaximumSize = New System.Drawing.Size(0, 326)
        Me.ChooseLink.MinimumSize = New System.Drawing.Size(130, 26)
        Me.ChooseLink.Name = "ChooseLink"
        Me.ChooseLink.Properties.AllowFocused = False
        Me.ChooseLink.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ChooseLink.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ChooseLink.Properties.Appearance.Options.UseBorderColor = True
        Me.ChooseLink.Properties.Appearance.Options.UseForeColor = True
        Me.ChooseLink.Properties.Appearance.Options.UseTextOptions = True
        Me.ChooseLink.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChooseLink.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject5.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject5.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.Options.UseBackColor = True
        SerializableAppearanceObject5.Options.UseBorderColor = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        Me.ChooseLink.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.ChooseLink.Size = New System.Drawing.Size(334, 26)
        Me.ChooseLink.StyleController = Me.LayoutControl1
        Me.ChooseLink.TabIndex = 15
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
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCICHart, Me.LCGActions, Me.EmptySpaceItem1, Me.EmptySpaceItem3, Me.EmptySpaceItem2, Me.EmptySpaceItem4, Me.LCIChooseLink})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCICHart
        '
        Me.LCICHart.Control = Me.Chart
        Me.LCICHart.CustomizationFormText = "LayoutControlItem1"
        Me.LCICHart.Location = New System.Drawing.Point(195, 40)
        Me.LCICHart.MinSize = New System.Drawing.Size(704, 410)
        Me.LCICHart.Name = "LCICHart"
        Me.LCICHart.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICHart.Size = New System.Drawing.Size(704, 410)
        Me.LCICHart.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICHart.Text = "LayoutControlItem1"
        Me.LCICHart.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICHart.TextVisible = False
        '
        'LCGActions
        '
        Me.LCGActions.CustomizationFormText = "Action"
        Me.LCGActions.GroupBordersVisible = False
        Me.LCGActions.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIPrint, Me.LCICSV, Me.LCIImage})
        Me.LCGActions.Location = New System.Drawing.Point(899, 40)
        Me.LCGActions.Name = "LCGActions"
        Me.LCGActions.OptionsItemText.TextToControlDistance = 5
        Me.LCGActions.Size = New System.Drawing.Size(30, 410)
        Me.LCGActions.Text = "Action"
        '
        'LCIPrint
        '
        Me.LCIPrint.Control = Me.Print
        Me.LCIPrint.CustomizationFormText = "LCISingleStep"
        Me.LCIPrint.Location = New System.Drawing.Point(0, 0)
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
        'LCICSV
        '
        Me.LCICSV.Control = Me.Excel
        Me.LCICSV.CustomizationFormText = "LCISingleStep"
        Me.LCICSV.Location = New System.Drawing.Point(0, 60)
        Me.LCICSV.MaxSize = New System.Drawing.Size(30, 30)
        Me.LCICSV.MinSize = New System.Drawing.Size(30, 30)
        Me.LCICSV.Name = "LCICSV"
        Me.LCICSV.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICSV.Size = New System.Drawing.Size(30, 350)
        Me.LCICSV.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICSV.Text = "LCISingleStep"
        Me.LCICSV.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICSV.TextVisible = False
        '
        'LCIImage
        '
        Me.LCIImage.Control = Me.Image
        Me.LCIImage.CustomizationFormText = "LCISingleStep"
        Me.LCIImage.Location = New System.Drawing.Point(0, 30)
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
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(195, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(734, 10)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(929, 0)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(135, 30)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(135, 450)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(195, 448)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(195, 448)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(195, 450)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 450)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(1064, 100)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIChooseLink
        '
        Me.LCIChooseLink.Control = Me.ChooseLink
        Me.LCIChooseLink.CustomizationFormText = "Chose link"
        Me.LCIChooseLink.Location = New System.Drawing.Point(195, 10)
        Me.LCIChooseLink.MinSize = New System.Drawing.Size(134, 30)
        Me.LCIChooseLink.Name = "LCIChooseLink"
        Me.LCIChooseLink.Padding = New DevExpress.XtraLayout.Utils.Padding(200, 200, 2, 2)
        Me.LCIChooseLink.Size = New System.Drawing.Size(734, 30)
        Me.LCIChooseLink.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIChooseLink.Text = "Chose link"
        Me.LCIChooseLink.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIChooseLink.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChooseLink.TextVisible = False
        '
        'FDPDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 550)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "FDPDisplay"
        Me.Text = "FDPDisplay"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICHart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICSV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChooseLink, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Print As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Excel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Image As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCGActions As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICSV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIImage As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Chart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCICHart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ChooseLink As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIChooseLink As DevExpress.XtraLayout.LayoutControlItem
End Class
