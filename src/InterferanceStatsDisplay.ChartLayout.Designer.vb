Partial Class InterferanceStatsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InterferanceStatsDisplay))
        Dim EditorButtonImageOptions17 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions18 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions19 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        '
        'X2
        '
        Me.X2.Name = "X2"
        Me.X2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.X2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X2.Properties.Appearance.Options.UseBackColor = True
        Me.X2.Properties.Appearance.Options.UseBorderColor = True
        Me.X2.Properties.Appearance.Options.UseTextOptions = True
        Me.X2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.X2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X2.Size = New System.Drawing.Size(64, 20)
        Me.X2.StyleController = Me.LayoutControl1
        Me.X2.TabIndex = 15
        '
        'AutoRangeBtn
        '
        Me.AutoRangeBtn.AllowFocus = False
        Me.AutoRangeBtn.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.AutoRangeBtn.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.AutoRangeBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoRangeBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.AutoRangeBtn.Appearance.Options.UseBackColor = True
        Me.AutoRangeBtn.Appearance.Options.UseBorderColor = True
        Me.AutoRangeBtn.Appearance.Options.UseFont = True
        Me.AutoRangeBtn.Appearance.Options.UseForeColor = True
        Me.AutoRangeBtn.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.AutoRangeBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AutoRangeBtn.AppearanceHovered.Options.UseBackColor = True
        Me.AutoRangeBtn.AppearanceHovered.Options.UseForeColor = True
        Me.AutoRangeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoRangeBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AutoRangeBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.AutoRangeBtn.Location = New System.Drawing.Point(5, 510)
        Me.AutoRangeBtn.MaximumSize = New System.Drawing.Size(50, 30)
        Me.AutoRangeBtn.MinimumSize = New System.Drawing.Size(131, 30)
        Me.AutoRangeBtn.Name = "AutoRangeBtn"
        Me.AutoRangeBtn.Size = New System.Drawing.Size(131, 30)
        Me.AutoRangeBtn.StyleController = Me.LayoutControl1
        Me.AutoRangeBtn.TabIndex = 53
        Me.AutoRangeBtn.Text = "AUTO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RANGE"
        '
        'Y2
        '
        Me.Y2.Location = New System.Drawing.Point(74, 487)
        Me.Y2.MaximumSize = New System.Drawing.Size(70, 20)
        Me.Y2.MinimumSize = New System.Drawing.Size(58, 20)
        Me.Y2.Name = "Y2"
        Me.Y2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Y2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y2.Properties.Appearance.Options.UseBackColor = True
        Me.Y2.Properties.Appearance.Options.UseBorderColor = True
        Me.Y2.Properties.Appearance.Options.UseTextOptions = True
        Me.Y2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Y2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y2.Size = New System.Drawing.Size(62, 20)
        Me.Y2.StyleController = Me.LayoutControl1
        Me.Y2.TabIndex = 15
        '
        'Y1
        '
        Me.Y1.Location = New System.Drawing.Point(74, 465)
        Me.Y1.MaximumSize = New System.Drawing.Size(70, 20)
        Me.Y1.MinimumSize = New System.Drawing.Size(58, 20)
        Me.Y1.Name = "Y1"
        Me.Y1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Y1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y1.Properties.Appearance.Options.UseBackColor = True
        Me.Y1.Properties.Appearance.Options.UseBorderColor = True
        Me.Y1.Properties.Appearance.Options.UseTextOptions = True
        Me.Y1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Y1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y1.Size = New System.Drawing.Size(62, 20)
        Me.Y1.StyleController = Me.LayoutControl1
        Me.Y1.TabIndex = 15
        '
        'BOXTimeSeriesKind
        '
        Me.BOXTimeSeriesKind.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BOXTimeSeriesKind.EditValue = "Dot"
        Me.BOXTimeSeriesKind.Location = New System.Drawing.Point(150, 491)
        Me.BOXTimeSeriesKind.MaximumSize = New System.Drawing.Size(100, 25)
        Me.BOXTimeSeriesKind.MinimumSize = New System.Drawing.Size(100, 25)
        Me.BOXTimeSeriesKind.Name = "BOXTimeSeriesKind"
        Me.BOXTimeSeriesKind.Properties.AllowFocused = False
        Me.BOXTimeSeriesKind.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.BOXTimeSeriesKind.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.BOXTimeSeriesKind.Properties.Appearance.Options.UseBackColor = True
        Me.BOXTimeSeriesKind.Properties.Appearance.Options.UseBorderColor = True
        Me.BOXTimeSeriesKind.Properties.Appearance.Options.UseTextOptions = True
        Me.BOXTimeSeriesKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BOXTimeSeriesKind.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject21.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject21.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject21.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject21.Options.UseBackColor = True
        SerializableAppearanceObject21.Options.UseBorderColor = True
        SerializableAppearanceObject21.Options.UseForeColor = True
        Me.BOXTimeSeriesKind.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions17, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.BOXTimeSeriesKind.Properties.DropDownRows = 3
        Me.BOXTimeSeriesKind.Properties.Items.AddRange(New Object() {"Dot", "Line"})
        Me.BOXTimeSeriesKind.Properties.ShowPopupShadow = False
        Me.BOXTimeSeriesKind.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.BOXTimeSeriesKind.Size = New System.Drawing.Size(100, 25)
        Me.BOXTimeSeriesKind.StyleController = Me.LayoutControl1
        Me.BOXTimeSeriesKind.TabIndex = 51
        '
        'TXTButton
        '
        Me.TXTButton.AllowFocus = False
        Me.TXTButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.TXTButton.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.TXTButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.TXTButton.Appearance.Options.UseBackColor = True
        Me.TXTButton.Appearance.Options.UseBorderColor = True
        Me.TXTButton.Appearance.Options.UseFont = True
        Me.TXTButton.Appearance.Options.UseForeColor = True
        Me.TXTButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.TXTButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.TXTButton.AppearanceHovered.Options.UseBackColor = True
        Me.TXTButton.AppearanceHovered.Options.UseForeColor = True
        Me.TXTButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TXTButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.TXTButton.ImageOptions.Image = CType(resources.GetObject("TXTButton.ImageOptions.Image"), System.Drawing.Image)
        Me.TXTButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.TXTButton.Location = New System.Drawing.Point(1028, 68)
        Me.TXTButton.MaximumSize = New System.Drawing.Size(26, 26)
        Me.TXTButton.MinimumSize = New System.Drawing.Size(32, 32)
        Me.TXTButton.Name = "TXTButton"
        Me.TXTButton.Size = New System.Drawing.Size(32, 32)
        Me.TXTButton.StyleController = Me.LayoutControl1
        Me.TXTButton.TabIndex = 12
        Me.TXTButton.ToolTip = "Click it to export the the time series in a .txt file"
        '
        'DisplayReferenceBW
        '
        Me.DisplayReferenceBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DisplayReferenceBW.Location = New System.Drawing.Point(5, 319)
        Me.DisplayReferenceBW.MaximumSize = New System.Drawing.Size(0, 26)
        Me.DisplayReferenceBW.MinimumSize = New System.Drawing.Size(130, 26)
        Me.DisplayReferenceBW.Name = "DisplayReferenceBW"
        Me.DisplayReferenceBW.Properties.AllowFocused = False
        Me.DisplayReferenceBW.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DisplayReferenceBW.Properties.Appearance.Options.UseBorderColor = True
        Me.DisplayReferenceBW.Properties.Appearance.Options.UseTextOptions = True
        Me.DisplayReferenceBW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DisplayReferenceBW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject25.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject25.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject25.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject25.Options.UseBackColor = True
        SerializableAppearanceObject25.Options.UseBorderColor = True
        SerializableAppearanceObject25.Options.UseForeColor = True
        Me.DisplayReferenceBW.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions18, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.DisplayReferenceBW.Properties.DropDownRows = 6
        Me.DisplayReferenceBW.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.DisplayReferenceBW.Size = New System.Drawing.Size(130, 26)
        Me.DisplayReferenceBW.StyleController = Me.LayoutControl1
        Me.DisplayReferenceBW.TabIndex = 15
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl10.MaximumSize = New System.Drawing.Size(130, 18)
        Me.LabelControl10.MinimumSize = New System.Drawing.Size(134, 18)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(134, 18)
        Me.LabelControl10.StyleController = Me.LayoutControl1
        Me.LabelControl10.TabIndex = 42
        Me.LabelControl10.Text = "INTERFERER"
        '
        'ChooseLink
        '
        Me.ChooseLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChooseLink.Location = New System.Drawing.Point(5, 27)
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
        Me.ChooseLink.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject29.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject29.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject29.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject29.Options.UseBackColor = True
        SerializableAppearanceObject29.Options.UseBorderColor = True
        SerializableAppearanceObject29.Options.UseForeColor = True
        Me.ChooseLink.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions19, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.ChooseLink.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ChooseLink.Size = New System.Drawing.Size(130, 26)
        Me.ChooseLink.StyleController = Me.LayoutControl1
        Me.ChooseLink.TabIndex = 15
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.Location = New System.Drawing.Point(3, 423)
        Me.LabelControl11.MaximumSize = New System.Drawing.Size(84, 18)
        Me.LabelControl11.MinimumSize = New System.Drawing.Size(135, 18)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(135, 18)
        Me.LabelControl11.StyleController = Me.LayoutControl1
        Me.LabelControl11.TabIndex = 48
        Me.LabelControl11.Text = "CHART AXIS"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIChart, Me.LayoutControlGroup4, Me.LCGExport, Me.EmptySpaceItem2, Me.LCGReferenceBW, Me.LCGParameters, Me.LCGChooseLink, Me.EmptySpaceItem16, Me.LCGResolution, Me.LCILabel, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIChart
        '
        Me.LCIChart.Control = Me.Chart
        Me.LCIChart.Location = New System.Drawing.Point(141, 0)
        Me.LCIChart.Name = "LCIChart"
        Me.LCIChart.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 6, 2, 2)
        Me.LCIChart.Size = New System.Drawing.Size(811, 404)
        Me.LCIChart.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChart.TextVisible = False
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "Resolution"
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIMarkerPnl, Me.EmptySpaceItem3, Me.LCGPlotRange, Me.LCGChartType, Me.LCIIoCriteria, Me.SpaceBottomIo, Me.EmptySpaceItem4})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 420)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(1064, 130)
        Me.LayoutControlGroup4.Text = "Resolution"
        '
        'LCIMarkerPnl
        '
        Me.LCIMarkerPnl.Control = Me.MarkerPanel
        Me.LCIMarkerPnl.Location = New System.Drawing.Point(462, 0)
        Me.LCIMarkerPnl.Name = "LCIMarkerPnl"
        Me.LCIMarkerPnl.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 42, 0, 0)
        Me.LCIMarkerPnl.Size = New System.Drawing.Size(490, 130)
        Me.LCIMarkerPnl.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMarkerPnl.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(141, 0)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(4, 0)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(4, 30)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(4, 130)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGPlotRange
        '
        Me.LCGPlotRange.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGPlotRange.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGPlotRange.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGPlotRange.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGPlotRange.CustomizationFormText = "LayoutControlGroup2"
        Me.LCGPlotRange.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIX1, Me.LCIX2, Me.LayoutControlItem19, Me.LCIY2, Me.LCIY3, Me.LCIChartType1})
        Me.LCGPlotRange.Location = New System.Drawing.Point(0, 0)
        Me.LCGPlotRange.Name = "LCGPlotRange"
        Me.LCGPlotRange.OptionsItemText.TextToControlDistance = 5
        Me.LCGPlotRange.Size = New System.Drawing.Size(141, 130)
        Me.LCGPlotRange.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 6)
        Me.LCGPlotRange.Text = "LayoutControlGroup2"
        Me.LCGPlotRange.TextVisible = False
        '
        'LCIX1
        '
        Me.LCIX1.Control = Me.X1
        Me.LCIX1.CustomizationFormText = "LayoutControlItem3"
        Me.LCIX1.Location = New System.Drawing.Point(0, 22)
        Me.LCIX1.Name = "LCIX1"
        Me.LCIX1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIX1.Size = New System.Drawing.Size(68, 41)
        Me.LCIX1.Text = "X RANGE"
        Me.LCIX1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIX1.TextSize = New System.Drawing.Size(43, 13)
        '
        'LCIX2
        '
        Me.LCIX2.Control = Me.X2
        Me.LCIX2.CustomizationFormText = "LayoutControlItem3"
        Me.LCIX2.Location = New System.Drawing.Point(0, 63)
        Me.LCIX2.Name = "LCIX2"
        Me.LCIX2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 2)
        Me.LCIX2.Size = New System.Drawing.Size(68, 23)
        Me.LCIX2.Text = "X"
        Me.LCIX2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIX2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIX2.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.AutoRangeBtn
        Me.LayoutControlItem19.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 86)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 2)
        Me.LayoutControlItem19.Size = New System.Drawing.Size(135, 34)
        Me.LayoutControlItem19.Text = " "
        Me.LayoutControlItem19.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LCIY2
        '
        Me.LCIY2.Control = Me.Y2
        Me.LCIY2.CustomizationFormText = "LayoutControlItem3"
        Me.LCIY2.Location = New System.Drawing.Point(68, 63)
        Me.LCIY2.Name = "LCIY2"
        Me.LCIY2.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 2, 1, 2)
        Me.LCIY2.Size = New System.Drawing.Size(67, 23)
        Me.LCIY2.Text = "X"
        Me.LCIY2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIY2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIY2.TextVisible = False
        '
        'LCIY3
        '
        Me.LCIY3.Control = Me.Y1
        Me.LCIY3.CustomizationFormText = "LayoutControlItem3"
        Me.LCIY3.Location = New System.Drawing.Point(68, 22)
        Me.LCIY3.Name = "LCIY3"
        Me.LCIY3.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 2, 2, 1)
        Me.LCIY3.Size = New System.Drawing.Size(67, 41)
        Me.LCIY3.Text = "Y RANGE"
        Me.LCIY3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIY3.TextSize = New System.Drawing.Size(43, 13)
        '
        'LCIChartType1
        '
        Me.LCIChartType1.Control = Me.LabelControl11
        Me.LCIChartType1.CustomizationFormText = "LCIChartType"
        Me.LCIChartType1.Location = New System.Drawing.Point(0, 0)
        Me.LCIChartType1.MaxSize = New System.Drawing.Size(234, 22)
        Me.LCIChartType1.MinSize = New System.Drawing.Size(40, 22)
        Me.LCIChartType1.Name = "LCIChartType1"
        Me.LCIChartType1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LCIChartType1.Size = New System.Drawing.Size(135, 22)
        Me.LCIChartType1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIChartType1.Text = "LCIChartType"
        Me.LCIChartType1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChartType1.TextVisible = False
        '
        'LCGChartType
        '
        Me.LCGChartType.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGChartType.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LCGChartType.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGChartType.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGChartType.AppearanceGroup.Options.UseFont = True
        Me.LCGChartType.AppearanceGroup.Options.UseForeColor = True
        Me.LCGChartType.CustomizationFormText = "Chart type"
        Me.LCGChartType.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIChartType, Me.LCIBoxReferenceTime, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LCIBoxTimeSeriesKind})
        Me.LCGChartType.Location = New System.Drawing.Point(145, 0)
        Me.LCGChartType.Name = "LCGChartType"
        Me.LCGChartType.OptionsItemText.TextToControlDistance = 5
        Me.LCGChartType.Size = New System.Drawing.Size(317, 101)
        Me.LCGChartType.Text = "Chart type"
        Me.LCGChartType.TextVisible = False
        '
        'LCIChartType
        '
        Me.LCIChartType.Control = Me.LabelControl9
        Me.LCIChartType.Location = New System.Drawing.Point(0, 0)
        Me.LCIChartType.MaxSize = New System.Drawing.Size(234, 22)
        Me.LCIChartType.MinSize = New System.Drawing.Size(200, 22)
        Me.LCIChartType.Name = "LCIChartType"
        Me.LCIChartType.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LCIChartType.Size = New System.Drawing.Size(311, 22)
        Me.LCIChartType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIChartType.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChartType.TextVisible = False
        '
        'LCIBoxReferenceTime
        '
        Me.LCIBoxReferenceTime.Control = Me.BOXReferenceTime
        Me.LCIBoxReferenceTime.Location = New System.Drawing.Point(103, 66)
        Me.LCIBoxReferenceTime.Name = "LCIBoxReferenceTime"
        Me.LCIBoxReferenceTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIBoxReferenceTime.Size = New System.Drawing.Size(208, 29)
        Me.LCIBoxReferenceTime.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBoxReferenceTime.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.Values
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(103, 44)
        Me.LayoutControlItem5.Text = "LayoutControlItem2"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.CDF
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(103, 22)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(104, 44)
        Me.LayoutControlItem6.Text = "LayoutControlItem2"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.Histogram
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(207, 22)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(104, 44)
        Me.LayoutControlItem7.Text = "LayoutControlItem2"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LCIBoxTimeSeriesKind
        '
        Me.LCIBoxTimeSeriesKind.Control = Me.BOXTimeSeriesKind
        Me.LCIBoxTimeSeriesKind.CustomizationFormText = "LCIBoxReferenceTime"
        Me.LCIBoxTimeSeriesKind.Location = New System.Drawing.Point(0, 66)
        Me.LCIBoxTimeSeriesKind.Name = "LCIBoxTimeSeriesKind"
        Me.LCIBoxTimeSeriesKind.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 2)
        Me.LCIBoxTimeSeriesKind.Size = New System.Drawing.Size(103, 29)
        Me.LCIBoxTimeSeriesKind.Text = "LCIBoxReferenceTime"
        Me.LCIBoxTimeSeriesKind.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBoxTimeSeriesKind.TextVisible = False
        '
        'LCIIoCriteria
        '
        Me.LCIIoCriteria.Control = Me.SetIoCriterionBtn
        Me.LCIIoCriteria.Location = New System.Drawing.Point(145, 101)
        Me.LCIIoCriteria.Name = "LCIIoCriteria"
        Me.LCIIoCriteria.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCIIoCriteria.Size = New System.Drawing.Size(317, 24)
        Me.LCIIoCriteria.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIIoCriteria.TextVisible = False
        '
        'SpaceBottomIo
        '
        Me.SpaceBottomIo.AllowHotTrack = False
        Me.SpaceBottomIo.Location = New System.Drawing.Point(145, 125)
        Me.SpaceBottomIo.MinSize = New System.Drawing.Size(110, 1)
        Me.SpaceBottomIo.Name = "SpaceBottomIo"
        Me.SpaceBottomIo.Size = New System.Drawing.Size(317, 5)
        Me.SpaceBottomIo.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SpaceBottomIo.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(952, 0)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(112, 130)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(112, 130)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(112, 130)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGExport
        '
        Me.LCGExport.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGExport.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGExport.AppearanceGroup.Options.UseBackColor = True
        Me.LCGExport.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGExport.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup6, Me.LayoutControlGroup5, Me.LCGExportTimeSeries})
        Me.LCGExport.Location = New System.Drawing.Point(952, 0)
        Me.LCGExport.Name = "LCGExport"
        Me.LCGExport.OptionsItemText.TextToControlDistance = 5
        Me.LCGExport.Size = New System.Drawing.Size(112, 420)
        Me.LCGExport.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 18)
        Me.LCGExport.TextVisible = False
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup6.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup6.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup6.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup6.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup6.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup6.GroupBordersVisible = False
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIPrint, Me.LCIImage, Me.LCILabelEXPORT, Me.EmptySpaceItem11, Me.LCILabelGRAPH, Me.LCITxtButton})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(106, 94)
        Me.LayoutControlGroup6.Text = "Graph"
        '
        'LCIPrint
        '
        Me.LCIPrint.Control = Me.PrintButton
        Me.LCIPrint.CustomizationFormText = "LCISingleStep"
        Me.LCIPrint.Location = New System.Drawing.Point(0, 63)
        Me.LCIPrint.MaxSize = New System.Drawing.Size(44, 44)
        Me.LCIPrint.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIPrint.Name = "LCIPrint"
        Me.LCIPrint.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPrint.Size = New System.Drawing.Size(35, 31)
        Me.LCIPrint.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPrint.Text = "LCISingleStep"
        Me.LCIPrint.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPrint.TextVisible = False
        '
        'LCIImage
        '
        Me.LCIImage.Control = Me.ImageButton
        Me.LCIImage.CustomizationFormText = "LCISingleStep"
        Me.LCIImage.Location = New System.Drawing.Point(35, 63)
        Me.LCIImage.MaxSize = New System.Drawing.Size(44, 44)
        Me.LCIImage.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIImage.Name = "LCIImage"
        Me.LCIImage.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIImage.Size = New System.Drawing.Size(36, 31)
        Me.LCIImage.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage.Text = "LCISingleStep"
        Me.LCIImage.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage.TextVisible = False
        '
        'LCILabelEXPORT
        '
        Me.LCILabelEXPORT.Control = Me.LabelControl4
        Me.LCILabelEXPORT.Location = New System.Drawing.Point(0, 0)
        Me.LCILabelEXPORT.MaxSize = New System.Drawing.Size(114, 0)
        Me.LCILabelEXPORT.MinSize = New System.Drawing.Size(88, 24)
        Me.LCILabelEXPORT.Name = "LCILabelEXPORT"
        Me.LCILabelEXPORT.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LCILabelEXPORT.Size = New System.Drawing.Size(106, 24)
        Me.LCILabelEXPORT.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILabelEXPORT.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILabelEXPORT.TextVisible = False
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(0, 24)
        Me.EmptySpaceItem11.MaxSize = New System.Drawing.Size(0, 20)
        Me.EmptySpaceItem11.MinSize = New System.Drawing.Size(88, 12)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(106, 20)
        Me.EmptySpaceItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCILabelGRAPH
        '
        Me.LCILabelGRAPH.Control = Me.LabelControl5
        Me.LCILabelGRAPH.Location = New System.Drawing.Point(0, 44)
        Me.LCILabelGRAPH.Name = "LCILabelGRAPH"
        Me.LCILabelGRAPH.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILabelGRAPH.Size = New System.Drawing.Size(106, 19)
        Me.LCILabelGRAPH.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILabelGRAPH.TextVisible = False
        '
        'LCITxtButton
        '
        Me.LCITxtButton.Control = Me.TXTButton
        Me.LCITxtButton.CustomizationFormText = "LCISingleStep"
        Me.LCITxtButton.Location = New System.Drawing.Point(71, 63)
        Me.LCITxtButton.MaxSize = New System.Drawing.Size(44, 44)
        Me.LCITxtButton.MinSize = New System.Drawing.Size(30, 30)
        Me.LCITxtButton.Name = "LCITxtButton"
        Me.LCITxtButton.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITxtButton.Size = New System.Drawing.Size(35, 31)
        Me.LCITxtButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCITxtButton.Text = "LCISingleStep"
        Me.LCITxtButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCITxtButton.TextVisible = False
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup5.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup5.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup5.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup5.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup5.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem1, Me.LCITxt, Me.lcilabelbw1, Me.EmptySpaceItem12, Me.LCILabelCDF, Me.LayoutControlItem15})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 94)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(106, 196)
        Me.LayoutControlGroup5.Text = "CDF"
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.ResolutionExport
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 128)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(106, 24)
        Me.LayoutControlItem4.Text = "LayoutControlItem3"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl2
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 108)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
    End Sub
End Class
