Partial Class InterferanceStatsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 6, 2)
        LayoutControlItem1.Size = New System.Drawing.Size(106, 20)
        LayoutControlItem1.Text = "LayoutControlItem2"
        LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem1.TextVisible = False
        LCITxt.Control = CDFButton
        LCITxt.CustomizationFormText = "LCISingleStep"
        LCITxt.Location = New System.Drawing.Point(0, 64)
        LCITxt.MaxSize = New System.Drawing.Size(0, 44)
        LCITxt.MinSize = New System.Drawing.Size(30, 44)
        LCITxt.Name = "LCITxt"
        LCITxt.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LCITxt.Size = New System.Drawing.Size(106, 44)
        LCITxt.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LCITxt.Text = "LCISingleStep"
        LCITxt.TextSize = New System.Drawing.Size(0, 0)
        LCITxt.TextVisible = False
        lcilabelbw1.Control = LabelControl3
        lcilabelbw1.CustomizationFormText = "lcilabelbw"
        lcilabelbw1.Location = New System.Drawing.Point(0, 152)
        lcilabelbw1.MaxSize = New System.Drawing.Size(96, 20)
        lcilabelbw1.MinSize = New System.Drawing.Size(88, 20)
        lcilabelbw1.Name = "lcilabelbw1"
        lcilabelbw1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 6, 2)
        lcilabelbw1.Size = New System.Drawing.Size(106, 20)
        lcilabelbw1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        lcilabelbw1.Text = "lcilabelbw"
        lcilabelbw1.TextSize = New System.Drawing.Size(0, 0)
        lcilabelbw1.TextVisible = False
        EmptySpaceItem12.AllowHotTrack = False
        EmptySpaceItem12.Location = New System.Drawing.Point(0, 0)
        EmptySpaceItem12.MinSize = New System.Drawing.Size(88, 45)
        EmptySpaceItem12.Name = "EmptySpaceItem12"
        EmptySpaceItem12.Size = New System.Drawing.Size(106, 45)
        EmptySpaceItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        LCILabelCDF.Control = LabelControl6
        LCILabelCDF.CustomizationFormText = "LayoutControlItem12"
        LCILabelCDF.Location = New System.Drawing.Point(0, 45)
        LCILabelCDF.Name = "LCILabelCDF"
        LCILabelCDF.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LCILabelCDF.Size = New System.Drawing.Size(106, 19)
        LCILabelCDF.Text = "LayoutControlItem12"
        LCILabelCDF.TextSize = New System.Drawing.Size(0, 0)
        LCILabelCDF.TextVisible = False
        LayoutControlItem15.Control = ExportRefBW
        LayoutControlItem15.Location = New System.Drawing.Point(0, 172)
        LayoutControlItem15.Name = "LayoutControlItem15"
        LayoutControlItem15.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LayoutControlItem15.Size = New System.Drawing.Size(106, 24)
        LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem15.TextVisible = False
        LCGExportTimeSeries.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        LCGExportTimeSeries.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LCGExportTimeSeries.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        LCGExportTimeSeries.AppearanceGroup.Options.UseBorderColor = True
        LCGExportTimeSeries.AppearanceGroup.Options.UseFont = True
        LCGExportTimeSeries.AppearanceGroup.Options.UseForeColor = True
        LCGExportTimeSeries.GroupBordersVisible = False
        LCGExportTimeSeries.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LCITxt1, EmptySpaceItem13, LCILabelTS})
        LCGExportTimeSeries.Location = New System.Drawing.Point(0, 290)
        LCGExportTimeSeries.Name = "LCGExportTimeSeries"
        LCGExportTimeSeries.OptionsItemText.TextToControlDistance = 5
        LCGExportTimeSeries.Size = New System.Drawing.Size(106, 108)
        LCGExportTimeSeries.Text = "TimeSeries"
        LCITxt1.Control = ExportTS
        LCITxt1.CustomizationFormText = "LCISingleStep"
        LCITxt1.Location = New System.Drawing.Point(0, 64)
        LCITxt1.MaxSize = New System.Drawing.Size(88, 44)
        LCITxt1.MinSize = New System.Drawing.Size(88, 44)
        LCITxt1.Name = "LCITxt1"
        LCITxt1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LCITxt1.Size = New System.Drawing.Size(106, 44)
        LCITxt1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LCITxt1.Text = "LCISingleStep"
        LCITxt1.TextSize = New System.Drawing.Size(0, 0)
        LCITxt1.TextVisible = False
        EmptySpaceItem13.AllowHotTrack = False
        EmptySpaceItem13.Location = New System.Drawing.Point(0, 0)
        EmptySpaceItem13.MaxSize = New System.Drawing.Size(0, 45)
        EmptySpaceItem13.MinSize = New System.Drawing.Size(88, 45)
        EmptySpaceItem13.Name = "EmptySpaceItem13"
        EmptySpaceItem13.Size = New System.Drawing.Size(106, 45)
        EmptySpaceItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        EmptySpaceItem13.TextSize = New System.Drawing.Size(0, 0)
        LCILabelTS.Control = LabelControl7
        LCILabelTS.CustomizationFormText = "LayoutControlItem12"
        LCILabelTS.Location = New System.Drawing.Point(0, 45)
        LCILabelTS.Name = "LCILabelTS"
        LCILabelTS.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LCILabelTS.Size = New System.Drawing.Size(106, 19)
        LCILabelTS.Text = "LayoutControlItem12"
        LCILabelTS.TextSize = New System.Drawing.Size(0, 0)
        LCILabelTS.TextVisible = False
        EmptySpaceItem2.AllowHotTrack = False
        EmptySpaceItem2.Location = New System.Drawing.Point(0, 403)
        EmptySpaceItem2.MaxSize = New System.Drawing.Size(139, 17)
        EmptySpaceItem2.MinSize = New System.Drawing.Size(139, 17)
        EmptySpaceItem2.Name = "EmptySpaceItem2"
        EmptySpaceItem2.Size = New System.Drawing.Size(140, 17)
        EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        LCGReferenceBW.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        LCGReferenceBW.AppearanceGroup.Options.UseBorderColor = True
        LCGReferenceBW.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LCIReferenceBW, LCITop})
        LCGReferenceBW.Location = New System.Drawing.Point(0, 292)
        LCGReferenceBW.Name = "LCGReferenceBW"
        LCGReferenceBW.OptionsItemText.TextToControlDistance = 5
        LCGReferenceBW.Size = New System.Drawing.Size(140, 58)
        LCGReferenceBW.TextVisible = False
        LCIReferenceBW.Control = ReferenceBWlabel
        LCIReferenceBW.CustomizationFormText = "lcilabelbw"
        LCIReferenceBW.Location = New System.Drawing.Point(0, 0)
        LCIReferenceBW.MaxSize = New System.Drawing.Size(130, 24)
        LCIReferenceBW.MinSize = New System.Drawing.Size(130, 22)
        LCIReferenceBW.Name = "LCIReferenceBW"
        LCIReferenceBW.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        LCIReferenceBW.Size = New System.Drawing.Size(134, 22)
        LCIReferenceBW.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LCIReferenceBW.TextSize = New System.Drawing.Size(0, 0)
        LCIReferenceBW.TextVisible = False
        LCITop.Control = DisplayReferenceBW
        LCITop.CustomizationFormText = "Chose link"
        LCITop.Location = New System.Drawing.Point(0, 22)
        LCITop.MinSize = New System.Drawing.Size(134, 30)
        LCITop.Name = "LCITop"
        LCITop.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LCITop.Size = New System.Drawing.Size(134, 30)
        LCITop.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LCITop.Text = "Chose link"
        LCITop.TextLocation = DevExpress.Utils.Locations.Right
        LCITop.TextSize = New System.Drawing.Size(0, 0)
        LCITop.TextVisible = False
        LCGParameters.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        LCGParameters.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LCGParameters.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        LCGParameters.AppearanceGroup.Options.UseBorderColor = True
        LCGParameters.AppearanceGroup.Options.UseFont = True
        LCGParameters.AppearanceGroup.Options.UseForeColor = True
        LCGParameters.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LCIColorIo, LCIColorCaNI, LCIColorEsNoIo, LCIColorCI, LCIColorNoIo, LCIParameter, LayoutControlItem10, LCICaNI, LCIEsNoIo, LCICI, LCINoIo, LCIIo, LayoutControlItem11})
        LCGParameters.Location = New System.Drawing.Point(0, 58)
        LCGParameters.Name = "LCGParameters"
        LCGParameters.OptionsItemText.TextToControlDistance = 5
        LCGParameters.Size = New System.Drawing.Size(140, 234)
        LCGParameters.Text = "Parameters"
        LCGParameters.TextVisible = False
        LCIColorIo.Control = IoColorPick
        LCIColorIo.Location = New System.Drawing.Point(82, 22)
        LCIColorIo.Name = "LCIColorIo"
        LCIColorIo.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        LCIColorIo.Size = New System.Drawing.Size(52, 30)
        LCIColorIo.TextSize = New System.Drawing.Size(0, 0)
        LCIColorIo.TextVisible = False
        LCIColorCaNI.Control = CaNIColorPick
        LCIColorCaNI.CustomizationFormText = "LayoutControlItem6"
        LCIColorCaNI.Location = New System.Drawing.Point(82, 142)
        LCIColorCaNI.Name = "LCIColorCaNI"
        LCIColorCaNI.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        LCIColorCaNI.Size = New System.Drawing.Size(52, 30)
        LCIColorCaNI.Text = "LayoutControlItem6"
        LCIColorCaNI.TextSize = New System.Drawing.Size(0, 0)
        LCIColorCaNI.TextVisible = False
        LCIColorEsNoIo.Control = EsNoIoColorPick
        LCIColorEsNoIo.CustomizationFormText = "LayoutControlItem6"
        LCIColorEsNoIo.Location = New System.Drawing.Point(82, 112)
        LCIColorEsNoIo.Name = "LCIColorEsNoIo"
        LCIColorEsNoIo.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        LCIColorEsNoIo.Size = New System.Drawing.Size(52, 30)
        LCIColorEsNoIo.Text = "LayoutControlItem6"
        LCIColorEsNoIo.TextSize = New System.Drawing.Size(0, 0)
        LCIColorEsNoIo.TextVisible = False
        LCIColorCI.Control = CIColorPick
        LCIColorCI.CustomizationFormText = "LayoutControlItem6"
        LCIColorCI.Location = New System.Drawing.Point(82, 82)
        LCIColorCI.Name = "LCIColorCI"
        LCIColorCI.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        LCIColorCI.Size = New System.Drawing.Size(52, 30)
        LCIColorCI.Text = "LayoutControlItem6"
        LCIColorCI.TextSize = New System.Drawing.Size(0, 0)
        LCIColorCI.TextVisible = False
        LCIColorNoIo.Control = NoIoColorPick
        LCIColorNoIo.CustomizationFormText = "LayoutControlItem6"
        LCIColorNoIo.Location = New System.Drawing.Point(82, 52)
        LCIColorNoIo.Name = "LCIColorNoIo"
        LCIColorNoIo.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        LCIColorNoIo.Size = New System.Drawing.Size(52, 30)
        LCIColorNoIo.Text = "LayoutControlItem6"
        LCIColorNoIo.TextSize = New System.Drawing.Size(0, 0)
        LCIColorNoIo.TextVisible = False
        LCIParameter.Control = LabelControl8
        LCIParameter.Location = New System.Drawing.Point(0, 0)
        LCIParameter.MaxSize = New System.Drawing.Size(146, 22)
        LCIParameter.MinSize = New System.Drawing.Size(134, 22)
        LCIParameter.Name = "LCIParameter"
        LCIParameter.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        LCIParameter.Size = New System.Drawing.Size(134, 22)
        LCIParameter.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LCIParameter.TextSize = New System.Drawing.Size(0, 0)
        LCIParameter.TextVisible = False
        LayoutControlItem10.Control = AbsoluteBtn
        LayoutControlItem10.CustomizationFormText = "LayoutControlItem2"
        LayoutControlItem10.Location = New System.Drawing.Point(0, 172)
        LayoutControlItem10.Name = "LayoutControlItem10"
        LayoutControlItem10.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LayoutControlItem10.Size = New System.Drawing.Size(134, 28)
        LayoutControlItem10.Text = "LayoutControlItem2"
        LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem10.TextVisible = False
        LCICaNI.Control = CaNIBtn
        LCICaNI.CustomizationFormText = "LayoutControlItem2"
        LCICaNI.Location = New System.Drawing.Point(0, 142)
        LCICaNI.Name = "LCICaNI"
        LCICaNI.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LCICaNI.Size = New System.Drawing.Size(82, 30)
        LCICaNI.Text = "LayoutControlItem2"
        LCICaNI.TextSize = New System.Drawing.Size(0, 0)
        LCICaNI.TextVisible = False
        LCIEsNoIo.Control = EsNoIoBtn
        LCIEsNoIo.CustomizationFormText = "LayoutControlItem2"
        LCIEsNoIo.Location = New System.Drawing.Point(0, 112)
        LCIEsNoIo.Name = "LCIEsNoIo"
        LCIEsNoIo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LCIEsNoIo.Size = New System.Drawing.Size(82, 30)
        LCIEsNoIo.Text = "LayoutControlItem2"
        LCIEsNoIo.TextSize = New System.Drawing.Size(0, 0)
        LCIEsNoIo.TextVisible = False
        LCICI.Control = CIBtn
        LCICI.CustomizationFormText = "LayoutControlItem2"
        LCICI.Location = New System.Drawing.Point(0, 82)
        LCICI.Name = "LCICI"
        LCICI.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LCICI.Size = New System.Drawing.Size(82, 30)
        LCICI.Text = "LayoutControlItem2"
        LCICI.TextSize = New System.Drawing.Size(0, 0)
        LCICI.TextVisible = False
        LCINoIo.Control = NoIoBtn
        LCINoIo.CustomizationFormText = "LayoutControlItem2"
        LCINoIo.Location = New System.Drawing.Point(0, 52)
        LCINoIo.Name = "LCINoIo"
        LCINoIo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LCINoIo.Size = New System.Drawing.Size(82, 30)
        LCINoIo.Text = "LayoutControlItem2"
        LCINoIo.TextSize = New System.Drawing.Size(0, 0)
        LCINoIo.TextVisible = False
        LCIIo.Control = IoBtn
        LCIIo.CustomizationFormText = "LayoutControlItem2"
        LCIIo.Location = New System.Drawing.Point(0, 22)
        LCIIo.Name = "LCIIo"
        LCIIo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LCIIo.Size = New System.Drawing.Size(82, 30)
        LCIIo.Text = "LayoutControlItem2"
        LCIIo.TextSize = New System.Drawing.Size(0, 0)
        LCIIo.TextVisible = False
        LayoutControlItem11.Control = MarginBtn
        LayoutControlItem11.CustomizationFormText = "LayoutControlItem2"
        LayoutControlItem11.Location = New System.Drawing.Point(0, 200)
        LayoutControlItem11.Name = "LayoutControlItem11"
        LayoutControlItem11.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LayoutControlItem11.Size = New System.Drawing.Size(134, 28)
        LayoutControlItem11.Text = "LayoutControlItem2"
        LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem11.TextVisible = False
        LCGChooseLink.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        LCGChooseLink.AppearanceGroup.Options.UseBorderColor = True
        LCGChooseLink.CustomizationFormText = "LCGReferenceBW"
        LCGChooseLink.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LCITop1, LCIReferenceBW1})
        LCGChooseLink.Location = New System.Drawing.Point(0, 0)
        LCGChooseLink.Name = "LCGChooseLink"
        LCGChooseLink.OptionsItemText.TextToControlDistance = 5
        LCGChooseLink.Size = New System.Drawing.Size(140, 58)
        LCGChooseLink.Text = "LCGReferenceBW"
        LCGChooseLink.TextVisible = False
        LCITop1.Control = ChooseLink
        LCITop1.CustomizationFormText = "Chose link"
        LCITop1.Location = New System.Drawing.Point(0, 22)
        LCITop1.MaxSize = New System.Drawing.Size(0, 30)
        LCITop1.MinSize = New System.Drawing.Size(134, 30)
        LCITop1.Name = "LCITop1"
        LCITop1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LCITop1.Size = New System.Drawing.Size(134, 30)
        LCITop1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LCITop1.Text = "Chose link"
        LCITop1.TextLocation = DevExpress.Utils.Locations.Right
        LCITop1.TextSize = New System.Drawing.Size(0, 0)
        LCITop1.TextVisible = False
        LCIReferenceBW1.Control = LabelControl10
        LCIReferenceBW1.CustomizationFormText = "lcilabelbw"
        LCIReferenceBW1.Location = New System.Drawing.Point(0, 0)
        LCIReferenceBW1.MaxSize = New System.Drawing.Size(130, 24)
        LCIReferenceBW1.MinSize = New System.Drawing.Size(130, 22)
        LCIReferenceBW1.Name = "LCIReferenceBW1"
        LCIReferenceBW1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        LCIReferenceBW1.Size = New System.Drawing.Size(134, 22)
        LCIReferenceBW1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LCIReferenceBW1.Text = "LCIReferenceBW"
        LCIReferenceBW1.TextSize = New System.Drawing.Size(0, 0)
        LCIReferenceBW1.TextVisible = False
        EmptySpaceItem16.AllowHotTrack = False
        EmptySpaceItem16.Location = New System.Drawing.Point(0, 350)
        EmptySpaceItem16.MaxSize = New System.Drawing.Size(0, 400)
        EmptySpaceItem16.MinSize = New System.Drawing.Size(110, 1)
        EmptySpaceItem16.Name = "EmptySpaceItem16"
        EmptySpaceItem16.Size = New System.Drawing.Size(140, 1)
        EmptySpaceItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        EmptySpaceItem16.TextSize = New System.Drawing.Size(0, 0)
        LCGResolution.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        LCGResolution.AppearanceGroup.Options.UseBorderColor = True
        LCGResolution.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LCIResolution, LayoutControlItem3})
        LCGResolution.Location = New System.Drawing.Point(0, 351)
        LCGResolution.Name = "LCGResolution"
        LCGResolution.OptionsItemText.TextToControlDistance = 5
        LCGResolution.Size = New System.Drawing.Size(140, 52)
        LCGResolution.TextVisible = False
        LCIResolution.Control = LabelControl1
        LCIResolution.CustomizationFormText = "LayoutControlItem2"
        LCIResolution.Location = New System.Drawing.Point(0, 0)
        LCIResolution.MaxSize = New System.Drawing.Size(146, 22)
        LCIResolution.MinSize = New System.Drawing.Size(134, 22)
        LCIResolution.Name = "LCIResolution"
        LCIResolution.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        LCIResolution.Size = New System.Drawing.Size(134, 22)
        LCIResolution.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LCIResolution.TextSize = New System.Drawing.Size(0, 0)
        LCIResolution.TextVisible = False
        LayoutControlItem3.Control = ResolutionBox
        LayoutControlItem3.Location = New System.Drawing.Point(0, 22)
        LayoutControlItem3.MaxSize = New System.Drawing.Size(122, 24)
        LayoutControlItem3.MinSize = New System.Drawing.Size(122, 24)
        LayoutControlItem3.Name = "LayoutControlItem3"
        LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        LayoutControlItem3.Size = New System.Drawing.Size(134, 24)
        LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem3.TextVisible = False
        LCILabel.Control = LabelUnderChart
        LCILabel.Location = New System.Drawing.Point(141, 404)
        LCILabel.MaxSize = New System.Drawing.Size(0, 14)
        LCILabel.MinSize = New System.Drawing.Size(77, 14)
        LCILabel.Name = "LCILabel"
        LCILabel.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        LCILabel.Size = New System.Drawing.Size(811, 16)
        LCILabel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LCILabel.TextSize = New System.Drawing.Size(0, 0)
        LCILabel.TextVisible = False
        EmptySpaceItem1.AllowHotTrack = False
        EmptySpaceItem1.Location = New System.Drawing.Point(140, 0)
        EmptySpaceItem1.MinSize = New System.Drawing.Size(1, 30)
        EmptySpaceItem1.Name = "EmptySpaceItem1"
        EmptySpaceItem1.Size = New System.Drawing.Size(1, 420)
        EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        PrintDialog1.UseEXDialog = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 550)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "InterferanceStatsDisplay"
        Me.Text = "InterferanceStatsDisplay"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ExportRefBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BOXReferenceTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarkerPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IoColorPick.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResolutionBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResolutionExport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaNIColorPick.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EsNoIoColorPick.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIColorPick.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoIoColorPick.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BOXTimeSeriesKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayReferenceBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMarkerPnl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGPlotRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChartType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGChartType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChartType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBoxReferenceTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBoxTimeSeriesKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIoCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpaceBottomIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabelEXPORT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabelGRAPH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITxtButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcilabelbw1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabelCDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGExportTimeSeries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITxt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabelTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGReferenceBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIReferenceBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGParameters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColorIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColorCaNI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColorEsNoIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColorCI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColorNoIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIParameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICaNI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEsNoIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINoIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGChooseLink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITop1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIReferenceBW1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGResolution, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIResolution, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
