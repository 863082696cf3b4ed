Partial Class SetupForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupForm))
        '
        'IoProbability.Properties
        '
        Me.IoProbability.Properties.Appearance.Options.UseBackColor = True
        Me.IoProbability.Properties.Appearance.Options.UseBorderColor = True
        Me.IoProbability.Properties.Appearance.Options.UseForeColor = True
        Me.IoProbability.Properties.Appearance.Options.UseTextOptions = True
        Me.IoProbability.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IoProbability.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.IoProbability.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.IoProbability.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.IoProbability.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.IoProbability.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.IoProbability.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.IoProbability.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IoProbability.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.IoProbability.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.IoProbability.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.IoProbability.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.IoProbability.Size = New System.Drawing.Size(121, 20)
        Me.IoProbability.StyleController = Me.LayoutControlMain
        Me.IoProbability.TabIndex = 20
        '
        'IoCritName
        '
        Me.IoCritName.EditValue = -190.0!
        Me.IoCritName.Location = New System.Drawing.Point(380, 219)
        Me.IoCritName.MaximumSize = New System.Drawing.Size(121, 0)
        Me.IoCritName.MinimumSize = New System.Drawing.Size(121, 20)
        Me.IoCritName.Name = "IoCritName"
        Me.IoCritName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IoCritName.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoCritName.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IoCritName.Properties.Appearance.Options.UseBackColor = True
        Me.IoCritName.Properties.Appearance.Options.UseBorderColor = True
        Me.IoCritName.Properties.Appearance.Options.UseForeColor = True
        Me.IoCritName.Properties.Appearance.Options.UseTextOptions = True
        Me.IoCritName.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IoCritName.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.IoCritName.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.IoCritName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.IoCritName.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.IoCritName.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.IoCritName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.IoCritName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IoCritName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.IoCritName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.IoCritName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.IoCritName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.IoCritName.Size = New System.Drawing.Size(121, 20)
        Me.IoCritName.StyleController = Me.LayoutControlMain
        Me.IoCritName.TabIndex = 20
        '
        'IFICProtBtn
        '
        Me.IFICProtBtn.AllowFocus = False
        Me.IFICProtBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.IFICProtBtn.Appearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.IFICProtBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.IFICProtBtn.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.IFICProtBtn.Appearance.Options.UseBackColor = True
        Me.IFICProtBtn.Appearance.Options.UseBorderColor = True
        Me.IFICProtBtn.Appearance.Options.UseFont = True
        Me.IFICProtBtn.Appearance.Options.UseForeColor = True
        Me.IFICProtBtn.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.IFICProtBtn.AppearanceHovered.BorderColor = System.Drawing.Color.SteelBlue
        Me.IFICProtBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.IFICProtBtn.AppearanceHovered.Options.UseBackColor = True
        Me.IFICProtBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.IFICProtBtn.AppearanceHovered.Options.UseForeColor = True
        Me.IFICProtBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.IFICProtBtn.AppearancePressed.Options.UseBorderColor = True
        Me.IFICProtBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IFICProtBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.IFICProtBtn.ImageOptions.Image = CType(resources.GetObject("IFICProtBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.IFICProtBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.IFICProtBtn.Location = New System.Drawing.Point(381, 284)
        Me.IFICProtBtn.MaximumSize = New System.Drawing.Size(120, 10)
        Me.IFICProtBtn.MinimumSize = New System.Drawing.Size(120, 22)
        Me.IFICProtBtn.Name = "IFICProtBtn"
        Me.IFICProtBtn.Size = New System.Drawing.Size(120, 22)
        Me.IFICProtBtn.StyleController = Me.LayoutControlMain
        Me.IFICProtBtn.TabIndex = 39
        Me.IFICProtBtn.Text = "IFIC"
        '
        'LCGmain
        '
        Me.LCGmain.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGmain.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGmain.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LCGmain.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGmain.AppearanceGroup.Options.UseBackColor = True
        Me.LCGmain.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGmain.AppearanceGroup.Options.UseFont = True
        Me.LCGmain.AppearanceGroup.Options.UseForeColor = True
        Me.LCGmain.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGmain.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGmain.CaptionImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGmain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGmain.GroupBordersVisible = False
        Me.LCGmain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGrightPart, Me.LCGLeftPart, Me.LCIStartButton, Me.LCIQUIT, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LCIMultiRun})
        Me.LCGmain.Name = "Root"
        Me.LCGmain.OptionsItemText.TextAlignMode = DevExpress.XtraLayout.TextAlignModeGroup.AlignWithChildren
        Me.LCGmain.OptionsItemText.TextToControlDistance = 2
        Me.LCGmain.Size = New System.Drawing.Size(996, 590)
        Me.LCGmain.TextVisible = False
        '
        'LCGrightPart
        '
        Me.LCGrightPart.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGrightPart.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGrightPart.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGrightPart.AppearanceGroup.Options.UseBackColor = True
        Me.LCGrightPart.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGrightPart.AppearanceGroup.Options.UseForeColor = True
        Me.LCGrightPart.AppearanceItemCaption.BackColor = System.Drawing.Color.White
        Me.LCGrightPart.AppearanceItemCaption.Options.UseBackColor = True
        Me.LCGrightPart.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGrightPart.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGrightPart.GroupBordersVisible = False
        Me.LCGrightPart.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.CDGVictimSummary, Me.LCGInterferer})
        Me.LCGrightPart.Location = New System.Drawing.Point(507, 0)
        Me.LCGrightPart.Name = "LCGrightPart"
        Me.LCGrightPart.OptionsItemText.TextToControlDistance = 5
        Me.LCGrightPart.Size = New System.Drawing.Size(489, 508)
        Me.LCGrightPart.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCGrightPart.TextVisible = False
        '
        'CDGVictimSummary
        '
        Me.CDGVictimSummary.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDGVictimSummary.AppearanceItemCaption.Options.UseFont = True
        Me.CDGVictimSummary.CaptionImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CDGVictimSummary.CaptionImageOptions.Image = CType(resources.GetObject("CDGVictimSummary.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.CDGVictimSummary.CaptionImageOptions.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 2)
        Me.CDGVictimSummary.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGVT, Me.LCGVR})
        Me.CDGVictimSummary.Location = New System.Drawing.Point(0, 0)
        Me.CDGVictimSummary.Name = "CDGVictimSummary"
        Me.CDGVictimSummary.OptionsItemText.TextToControlDistance = 5
        Me.CDGVictimSummary.Size = New System.Drawing.Size(489, 226)
        Me.CDGVictimSummary.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 3)
        Me.CDGVictimSummary.Text = "Victim Summary"
        '
        'LCGVT
        '
        Me.LCGVT.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCGVT.AppearanceItemCaption.Options.UseFont = True
        Me.LCGVT.CaptionImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGVT.GroupBordersVisible = False
        Me.LCGVT.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem9, Me.LCGVRSummary, Me.LCGVTSummary})
        Me.LCGVT.Location = New System.Drawing.Point(0, 0)
        Me.LCGVT.Name = "LCGVT"
        Me.LCGVT.OptionsItemText.TextToControlDistance = 5
        Me.LCGVT.Size = New System.Drawing.Size(474, 196)
        Me.LCGVT.Text = "TX"
        Me.LCGVT.TextVisible = False
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(232, 0)
        Me.EmptySpaceItem9.MinSize = New System.Drawing.Size(10, 30)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(10, 196)
        Me.EmptySpaceItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGVRSummary
        '
        Me.LCGVRSummary.GroupBordersVisible = False
        Me.LCGVRSummary.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIVRtype, Me.LCIVRID, Me.LCIVRAnt, Me.LCIMax, Me.LCINoise, Me.LCICarrierLoop, Me.LCIDataLoop})
        Me.LCGVRSummary.Location = New System.Drawing.Point(0, 0)
        Me.LCGVRSummary.Name = "LCGVRSummary"
        Me.LCGVRSummary.OptionsItemText.TextToControlDistance = 5
        Me.LCGVRSummary.Size = New System.Drawing.Size(232, 196)
        '
        'LCIVRtype
        '
        Me.LCIVRtype.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCIVRtype.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCIVRtype.Control = Me.VRtype
        Me.LCIVRtype.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIVRtype.Location = New System.Drawing.Point(0, 0)
        Me.LCIVRtype.Name = "LCIVRtype"
        Me.LCIVRtype.Size = New System.Drawing.Size(232, 28)
        Me.LCIVRtype.Text = "Receiver Type"
        Me.LCIVRtype.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIVRtype.TextSize = New System.Drawing.Size(69, 13)
        Me.LCIVRtype.TextToControlDistance = 2
        '
        'LCIVRID
        '
        Me.LCIVRID.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCIVRID.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCIVRID.Control = Me.VRID
        Me.LCIVRID.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIVRID.Location = New System.Drawing.Point(0, 28)
        Me.LCIVRID.Name = "LCIVRID"
        Me.LCIVRID.Size = New System.Drawing.Size(232, 28)
        Me.LCIVRID.Text = "Receiver Identifier"
        Me.LCIVRID.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIVRID.TextSize = New System.Drawing.Size(89, 13)
        Me.LCIVRID.TextToControlDistance = 2
        '
        'LCIVRAnt
        '
        Me.LCIVRAnt.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCIVRAnt.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCIVRAnt.Control = Me.VRAntenna
        Me.LCIVRAnt.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIVRAnt.Location = New System.Drawing.Point(0, 56)
        Me.LCIVRAnt.Name = "LCIVRAnt"
        Me.LCIVRAnt.Size = New System.Drawing.Size(232, 28)
        Me.LCIVRAnt.Text = "Antenna Type"
        Me.LCIVRAnt.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIVRAnt.TextSize = New System.Drawing.Size(68, 13)
        Me.LCIVRAnt.TextToControlDistance = 2
        '
        'LCIMax
        '
        Me.LCIMax.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCIMax.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCIMax.Control = Me.VRMaximumGain
        Me.LCIMax.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIMax.Location = New System.Drawing.Point(0, 84)
        Me.LCIMax.Name = "LCIMax"
        Me.LCIMax.Size = New System.Drawing.Size(232, 28)
        Me.LCIMax.Text = "Maximum Antenna Gain"
        Me.LCIMax.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIMax.TextSize = New System.Drawing.Size(112, 13)
        Me.LCIMax.TextToControlDistance = 2
        '
        'LCINoise
        '
        Me.LCINoise.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCINoise.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCINoise.Control = Me.VRNoiseTemperature
        Me.LCINoise.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCINoise.Location = New System.Drawing.Point(0, 112)
        Me.LCINoise.Name = "LCINoise"
        Me.LCINoise.Size = New System.Drawing.Size(232, 28)
        Me.LCINoise.Text = "Noise Temperature"
        Me.LCINoise.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCINoise.TextSize = New System.Drawing.Size(91, 13)
        Me.LCINoise.TextToControlDistance = 2
        '
        'LCICarrierLoop
        '
        Me.LCICarrierLoop.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCICarrierLoop.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCICarrierLoop.Control = Me.VRCarrierLoopBW
        Me.LCICarrierLoop.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCICarrierLoop.Location = New System.Drawing.Point(0, 140)
        Me.LCICarrierLoop.Name = "LCICarrierLoop"
        Me.LCICarrierLoop.Size = New System.Drawing.Size(232, 28)
        Me.LCICarrierLoop.Text = "Carrier Loop Bandwidth"
        Me.LCICarrierLoop.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCICarrierLoop.TextSize = New System.Drawing.Size(112, 13)
        Me.LCICarrierLoop.TextToControlDistance = 2
        '
        'LCIDataLoop
        '
        Me.LCIDataLoop.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCIDataLoop.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCIDataLoop.Control = Me.VRDataLoopBW
        Me.LCIDataLoop.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIDataLoop.Location = New System.Drawing.Point(0, 168)
        Me.LCIDataLoop.Name = "LCIDataLoop"
        Me.LCIDataLoop.Size = New System.Drawing.Size(232, 28)
        Me.LCIDataLoop.Text = "Data Loop Bandwidth"
        Me.LCIDataLoop.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIDataLoop.TextSize = New System.Drawing.Size(102, 13)
        Me.LCIDataLoop.TextToControlDistance = 2
        '
        'LCGVTSummary
        '
        Me.LCGVTSummary.GroupBordersVisible = False
        Me.LCGVTSummary.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIVTtype, Me.LCIVTID, Me.LCIVTAnt, Me.LCIVTMax, Me.LCIVRFPower, Me.LCIVCarrierFreq, Me.LCIVTModulationScheme})
        Me.LCGVTSummary.Location = New System.Drawing.Point(242, 0)
        Me.LCGVTSummary.Name = "LCGVTSummary"
        Me.LCGVTSummary.OptionsItemText.TextToControlDistance = 5
        Me.LCGVTSummary.Size = New System.Drawing.Size(232, 196)
        '
        'LCIVTtype
        '
        Me.LCIVTtype.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCIVTtype.AppearanceItemCaption.Options.UseFont = True
        Me.LCIVTtype.Control = Me.VTType
        Me.LCIVTtype.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIVTtype.Location = New System.Drawing.Point(0, 0)
        Me.LCIVTtype.Name = "LCIVTtype"
        Me.LCIVTtype.Size = New System.Drawing.Size(232, 28)
        Me.LCIVTtype.Text = "Transmitter Type"
        Me.LCIVTtype.TextSize = New System.Drawing.Size(82, 13)
        '
        'LCIVTID
        '
        Me.LCIVTID.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCIVTID.AppearanceItemCaption.Options.UseFont = True
        Me.LCIVTID.Control = Me.VTID
        Me.LCIVTID.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIVTID.CustomizationFormText = "Receiver Identifier"
        Me.LCIVTID.Location = New System.Drawing.Point(0, 28)
        Me.LCIVTID.Name = "LCIVTID"
        Me.LCIVTID.Size = New System.Drawing.Size(232, 28)
        Me.LCIVTID.Text = "Transmitter Identifier"
        Me.LCIVTID.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIVTID.TextSize = New System.Drawing.Size(102, 13)
        Me.LCIVTID.TextToControlDistance = 2
        '
        'LCIVTAnt
        '
        Me.LCIVTAnt.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCIVTAnt.AppearanceItemCaption.Options.UseFont = True
        Me.LCIVTAnt.Control = Me.VTAntenna
        Me.LCIVTAnt.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIVTAnt.CustomizationFormText = "Antenna Type"
        Me.LCIVTAnt.Location = New System.Drawing.Point(0, 56)
        Me.LCIVTAnt.Name = "LCIVTAnt"
        Me.LCIVTAnt.Size = New System.Drawing.Size(232, 28)
        Me.LCIVTAnt.Text = "Antenna Type"
        Me.LCIVTAnt.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIVTAnt.TextSize = New System.Drawing.Size(68, 13)
        Me.LCIVTAnt.TextToControlDistance = 2
        '
        'LCIVTMax
        '
        Me.LCIVTMax.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCIVTMax.AppearanceItemCaption.Options.UseFont = True
        Me.LCIVTMax.Control = Me.VTMaximumGain
        Me.LCIVTMax.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIVTMax.CustomizationFormText = "Maximum Antenna Gain"
        Me.LCIVTMax.Location = New System.Drawing.Point(0, 84)
        Me.LCIVTMax.Name = "LCIVTMax"
        Me.LCIVTMax.Size = New System.Drawing.Size(232, 28)
        Me.LCIVTMax.Text = "Maximum Antenna Gain"
        Me.LCIVTMax.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIVTMax.TextSize = New System.Drawing.Size(112, 13)
        Me.LCIVTMax.TextToControlDistance = 2
        '
        'LCIVRFPower
        '
        Me.LCIVRFPower.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCIVRFPower.AppearanceItemCaption.Options.UseFont = True
        Me.LCIVRFPower.Control = Me.VTRSPowerLevel
        Me.LCIVRFPower.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIVRFPower.CustomizationFormText = "Noise Temperature"
        Me.LCIVRFPower.Location = New System.Drawing.Point(0, 112)
        Me.LCIVRFPower.Name = "LCIVRFPower"
        Me.LCIVRFPower.Size = New System.Drawing.Size(232, 28)
        Me.LCIVRFPower.Text = "RF Power Level"
        Me.LCIVRFPower.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIVRFPower.TextSize = New System.Drawing.Size(74, 13)
        Me.LCIVRFPower.TextToControlDistance = 2
        '
        'LCIVCarrierFreq
        '
        Me.LCIVCarrierFreq.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCIVCarrierFreq.AppearanceItemCaption.Options.UseFont = True
        Me.LCIVCarrierFreq.Control = Me.VTCarrierFrequency
        Me.LCIVCarrierFreq.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIVCarrierFreq.CustomizationFormText = "Data Loop Bandwidth"
        Me.LCIVCarrierFreq.Location = New System.Drawing.Point(0, 140)
        Me.LCIVCarrierFreq.Name = "LCIVCarrierFreq"
        Me.LCIVCarrierFreq.Size = New System.Drawing.Size(232, 28)
        Me.LCIVCarrierFreq.Text = "Carrier Frequency"
        Me.LCIVCarrierFreq.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIVCarrierFreq.TextSize = New System.Drawing.Size(87, 13)
        Me.LCIVCarrierFreq.TextToControlDistance = 2
        '
        'LCIVTModulationScheme
        '
        Me.LCIVTModulationScheme.Control = Me.VTModulationScheme
        Me.LCIVTModulationScheme.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIVTModulationScheme.Location = New System.Drawing.Point(0, 168)
        Me.LCIVTModulationScheme.Name = "LCIVTModulationScheme"
        Me.LCIVTModulationScheme.Size = New System.Drawing.Size(232, 28)
        Me.LCIVTModulationScheme.Text = "Modulation Scheme"
        Me.LCIVTModulationScheme.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIVTModulationScheme.TextSize = New System.Drawing.Size(92, 13)
        Me.LCIVTModulationScheme.TextToControlDistance = 2
        '
        'LCGVR
        '
        Me.LCGVR.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCGVR.AppearanceItemCaption.Options.UseFont = True
        Me.LCGVR.GroupBordersVisible = False
        Me.LCGVR.Location = New System.Drawing.Point(474, 0)
        Me.LCGVR.Name = "LCGVR"
        Me.LCGVR.OptionsItemText.TextToControlDistance = 5
        Me.LCGVR.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LCGVR.Size = New System.Drawing.Size(9, 196)
        Me.LCGVR.Text = "RX"
        Me.LCGVR.TextVisible = False
        '
        'LCGInterferer
        '
        Me.LCGInterferer.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGInterferer.AppearanceGroup.Options.UseForeColor = True
        Me.LCGInterferer.CaptionImageOptions.Image = CType(resources.GetObject("LCGInterferer.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.LCGInterferer.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIGrid, Me.LCISingleLinkMetrics})
        Me.LCGInterferer.Location = New System.Drawing.Point(0, 226)
        Me.LCGInterferer.Name = "LCGInterferer"
        Me.LCGInterferer.OptionsItemText.TextToControlDistance = 5
        Me.LCGInterferer.Size = New System.Drawing.Size(489, 282)
        Me.LCGInterferer.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LCGInterferer.Text = "Interferers Summary"
        '
        'LCIGrid
        '
        Me.LCIGrid.Control = Me.GridControl1
        Me.LCIGrid.Location = New System.Drawing.Point(0, 0)
        Me.LCIGrid.MaxSize = New System.Drawing.Size(480, 0)
        Me.LCIGrid.MinSize = New System.Drawing.Size(480, 20)
        Me.LCIGrid.Name = "LCIGrid"
        Me.LCIGrid.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGrid.Size = New System.Drawing.Size(483, 215)
        Me.LCIGrid.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIGrid.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGrid.TextVisible = False
        '
        'LCISingleLinkMetrics
        '
        Me.LCISingleLinkMetrics.Control = Me.SingleLinkMetricsBtn
        Me.LCISingleLinkMetrics.Location = New System.Drawing.Point(0, 215)
        Me.LCISingleLinkMetrics.Name = "LCISingleLinkMetrics"
        Me.LCISingleLinkMetrics.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISingleLinkMetrics.Size = New System.Drawing.Size(483, 30)
        Me.LCISingleLinkMetrics.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISingleLinkMetrics.TextVisible = False
        '
        'LCGLeftPart
        '
        Me.LCGLeftPart.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGLeftPart.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGLeftPart.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGLeftPart.AppearanceGroup.Options.UseBackColor = True
        Me.LCGLeftPart.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGLeftPart.AppearanceGroup.Options.UseForeColor = True
        Me.LCGLeftPart.AppearanceItemCaption.BackColor = System.Drawing.Color.White
        Me.LCGLeftPart.AppearanceItemCaption.Options.UseBackColor = True
        Me.LCGLeftPart.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGLeftPart.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGLeftPart.GroupBordersVisible = False
        Me.LCGLeftPart.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCITimeFrame, Me.LCGFile, Me.LCGUtilities, Me.LCGInterfPars, Me.LCGOptions, Me.EmptySpaceCENTRAL})
        Me.LCGLeftPart.Location = New System.Drawing.Point(0, 0)
        Me.LCGLeftPart.Name = "LCGLeftPart"
        Me.LCGLeftPart.OptionsItemText.TextToControlDistance = 5
        Me.LCGLeftPart.Size = New System.Drawing.Size(507, 508)
        Me.LCGLeftPart.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCGLeftPart.TextVisible = False
        '
        'LCITimeFrame
        '
        Me.LCITimeFrame.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCITimeFrame.AppearanceGroup.Options.UseBackColor = True
        Me.LCITimeFrame.CaptionImageOptions.Image = CType(resources.GetObject("LCITimeFrame.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.LCITimeFrame.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIStep, Me.LCIDuration, Me.LCIEpochTime, Me.LCIEpochDate, Me.LCIGetDateTime})
        Me.LCITimeFrame.Location = New System.Drawing.Point(0, 84)
        Me.LCITimeFrame.Name = "LCITimeFrame"
        Me.LCITimeFrame.OptionsItemText.TextToControlDistance = 5
        Me.LCITimeFrame.Size = New System.Drawing.Size(506, 92)
        Me.LCITimeFrame.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 5)
        Me.LCITimeFrame.Text = "Simulation Time Frame"
        '
        'LCIStep
        '
        Me.LCIStep.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIStep.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIStep.Control = Me.TimeStep
        Me.LCIStep.Location = New System.Drawing.Point(375, 0)
        Me.LCIStep.MaxSize = New System.Drawing.Size(125, 45)
        Me.LCIStep.MinSize = New System.Drawing.Size(125, 45)
        Me.LCIStep.Name = "LCIStep"
        Me.LCIStep.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LCIStep.Size = New System.Drawing.Size(125, 60)
        Me.LCIStep.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIStep.Text = "Step [s]"
        Me.LCIStep.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIStep.TextSize = New System.Drawing.Size(38, 13)
        '
        'LCIDuration
        '
        Me.LCIDuration.Control = Me.SimDuration
        Me.LCIDuration.Location = New System.Drawing.Point(250, 0)
        Me.LCIDuration.MaxSize = New System.Drawing.Size(125, 45)
        Me.LCIDuration.MinSize = New System.Drawing.Size(125, 45)
        Me.LCIDuration.Name = "LCIDuration"
        Me.LCIDuration.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LCIDuration.Size = New System.Drawing.Size(125, 60)
        Me.LCIDuration.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDuration.Text = "Duration [days]"
        Me.LCIDuration.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDuration.TextSize = New System.Drawing.Size(75, 13)
        '
        'LCIEpochTime
        '
        Me.LCIEpochTime.Control = Me.EpochTime
        Me.LCIEpochTime.CustomizationFormText = "True Anomaly"
        Me.LCIEpochTime.Location = New System.Drawing.Point(125, 0)
        Me.LCIEpochTime.MaxSize = New System.Drawing.Size(125, 0)
        Me.LCIEpochTime.MinSize = New System.Drawing.Size(125, 41)
        Me.LCIEpochTime.Name = "LCIEpochTime"
        Me.LCIEpochTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 1)
        Me.LCIEpochTime.Size = New System.Drawing.Size(125, 41)
        Me.LCIEpochTime.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEpochTime.Text = "Epoch Time"
        Me.LCIEpochTime.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIEpochTime.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochTime.TextSize = New System.Drawing.Size(54, 13)
        Me.LCIEpochTime.TextToControlDistance = 2
        '
        'LCIEpochDate
        '
        Me.LCIEpochDate.Control = Me.EpochDate
        Me.LCIEpochDate.CustomizationFormText = "Epoch Date"
        Me.LCIEpochDate.Location = New System.Drawing.Point(0, 0)
        Me.LCIEpochDate.MaxSize = New System.Drawing.Size(125, 0)
        Me.LCIEpochDate.MinSize = New System.Drawing.Size(125, 41)
        Me.LCIEpochDate.Name = "LCIEpochDate"
        Me.LCIEpochDate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 1)
        Me.LCIEpochDate.Size = New System.Drawing.Size(125, 41)
        Me.LCIEpochDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEpochDate.Text = "Epoch Date"
        Me.LCIEpochDate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochDate.TextSize = New System.Drawing.Size(55, 13)
        '
        'LCIGetDateTime
        '
        Me.LCIGetDateTime.Control = Me.LoadDateAndTime
        Me.LCIGetDateTime.Location = New System.Drawing.Point(0, 41)
        Me.LCIGetDateTime.Name = "LCIGetDateTime"
        Me.LCIGetDateTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCIGetDateTime.Size = New System.Drawing.Size(250, 19)
        Me.LCIGetDateTime.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGetDateTime.TextVisible = False
        '
        'LCGFile
        '
        Me.LCGFile.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGFile.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LCGFile.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGFile.AppearanceGroup.Options.UseBackColor = True
        Me.LCGFile.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGFile.AppearanceGroup.Options.UseForeColor = True
        Me.LCGFile.CaptionImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGFile.CaptionImageOptions.Image = CType(resources.GetObject("LCGFile.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.LCGFile.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCISaveButton1, Me.LCILoadButton, Me.LCISaveButton, Me.LCINewButton, Me.LCISetupFileLabel, Me.LayoutControlItem5})
        Me.LCGFile.Location = New System.Drawing.Point(0, 0)
        Me.LCGFile.Name = "LCGFile"
        Me.LCGFile.OptionsItemText.TextToControlDistance = 5
        Me.LCGFile.Size = New System.Drawing.Size(506, 84)
        Me.LCGFile.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCGFile.Text = "Simulation File"
        Me.LCGFile.TextVisible = False
        '
        'LCISaveButton1
        '
        Me.LCISaveButton1.Control = Me.SaveAsButton
        Me.LCISaveButton1.CustomizationFormText = "LCISaveButton"
        Me.LCISaveButton1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCISaveButton1.Location = New System.Drawing.Point(250, 22)
        Me.LCISaveButton1.MaxSize = New System.Drawing.Size(125, 26)
        Me.LCISaveButton1.MinSize = New System.Drawing.Size(125, 26)
        Me.LCISaveButton1.Name = "LCISaveButton1"
        Me.LCISaveButton1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LCISaveButton1.Size = New System.Drawing.Size(125, 26)
        Me.LCISaveButton1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISaveButton1.Text = "LCISaveButton"
        Me.LCISaveButton1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISaveButton1.TextVisible = False
        '
        'LCILoadButton
        '
        Me.LCILoadButton.Control = Me.LoadButton
        Me.LCILoadButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCILoadButton.Location = New System.Drawing.Point(0, 22)
        Me.LCILoadButton.MaxSize = New System.Drawing.Size(125, 26)
        Me.LCILoadButton.MinSize = New System.Drawing.Size(125, 26)
        Me.LCILoadButton.Name = "LCILoadButton"
        Me.LCILoadButton.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 1, 1)
        Me.LCILoadButton.Size = New System.Drawing.Size(125, 26)
        Me.LCILoadButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILoadButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILoadButton.TextVisible = False
        '
        'LCISaveButton
        '
        Me.LCISaveButton.Control = Me.SaveButton
        Me.LCISaveButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCISaveButton.Location = New System.Drawing.Point(125, 22)
        Me.LCISaveButton.MaxSize = New System.Drawing.Size(125, 26)
        Me.LCISaveButton.MinSize = New System.Drawing.Size(125, 26)
        Me.LCISaveButton.Name = "LCISaveButton"
        Me.LCISaveButton.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LCISaveButton.Size = New System.Drawing.Size(125, 26)
        Me.LCISaveButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISaveButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISaveButton.TextVisible = False
        '
        'LCINewButton
        '
        Me.LCINewButton.Control = Me.NewButton
        Me.LCINewButton.Location = New System.Drawing.Point(375, 22)
        Me.LCINewButton.MaxSize = New System.Drawing.Size(125, 26)
        Me.LCINewButton.MinSize = New System.Drawing.Size(125, 26)
        Me.LCINewButton.Name = "LCINewButton"
        Me.LCINewButton.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 1, 1)
        Me.LCINewButton.Size = New System.Drawing.Size(125, 26)
        Me.LCINewButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCINewButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCINewButton.TextVisible = False
        '
        'LCISetupFileLabel
        '
        Me.LCISetupFileLabel.Control = Me.SetupFile
        Me.LCISetupFileLabel.Location = New System.Drawing.Point(0, 48)
        Me.LCISetupFileLabel.Name = "LCISetupFileLabel"
        Me.LCISetupFileLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCISetupFileLabel.Size = New System.Drawing.Size(500, 28)
        Me.LCISetupFileLabel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISetupFileLabel.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.Label1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(500, 22)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LCGUtilities
        '
        Me.LCGUtilities.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGUtilities.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGUtilities.AppearanceGroup.Options.UseBackColor = True
        Me.LCGUtilities.AppearanceGroup.Options.UseForeColor = True
        Me.LCGUtilities.CaptionImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGUtilities.CaptionImageOptions.Image = CType(resources.GetObject("LCGUtilities.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.LCGUtilities.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCISatDB, Me.LCIAntennaPatterns1, Me.LCIESDB1, Me.LCIPROPA, Me.LCIExternal, Me.LCIGSOUtilities, Me.LCIESDB3, Me.LCIGSOUtilities1})
        Me.LCGUtilities.Location = New System.Drawing.Point(0, 314)
        Me.LCGUtilities.Name = "LCGUtilities"
        Me.LCGUtilities.OptionsItemText.TextToControlDistance = 5
        Me.LCGUtilities.Size = New System.Drawing.Size(506, 120)
        Me.LCGUtilities.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 5)
        Me.LCGUtilities.Text = "Utilities"
        '
        'LCISatDB
        '
        Me.LCISatDB.Control = Me.SatDB
        Me.LCISatDB.Location = New System.Drawing.Point(0, 0)
        Me.LCISatDB.MaxSize = New System.Drawing.Size(125, 44)
        Me.LCISatDB.MinSize = New System.Drawing.Size(125, 44)
        Me.LCISatDB.Name = "LCISatDB"
        Me.LCISatDB.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB.Size = New System.Drawing.Size(125, 44)
        Me.LCISatDB.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISatDB.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB.TextVisible = False
        '
        'LCIAntennaPatterns1
        '
        Me.LCIAntennaPatterns1.Control = Me.AntennaPatternPreview
        Me.LCIAntennaPatterns1.CustomizationFormText = "LCIAntennaPatternPreview"
        Me.LCIAntennaPatterns1.Location = New System.Drawing.Point(125, 0)
        Me.LCIAntennaPatterns1.MaxSize = New System.Drawing.Size(125, 44)
        Me.LCIAntennaPatterns1.MinSize = New System.Drawing.Size(125, 44)
    End Sub

End Class
