Partial Class SetupForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupForm))
        Me.LCIAntennaPatterns1.Name = "LCIAntennaPatterns1"
        Me.LCIAntennaPatterns1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAntennaPatterns1.Size = New System.Drawing.Size(125, 44)
        Me.LCIAntennaPatterns1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAntennaPatterns1.Text = "LCISatDB"
        Me.LCIAntennaPatterns1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns1.TextVisible = False
        '
        'LCIESDB1
        '
        Me.LCIESDB1.Control = Me.AreaTool
        Me.LCIESDB1.CustomizationFormText = "LCIESDB"
        Me.LCIESDB1.Location = New System.Drawing.Point(250, 0)
        Me.LCIESDB1.MaxSize = New System.Drawing.Size(125, 44)
        Me.LCIESDB1.MinSize = New System.Drawing.Size(125, 44)
        Me.LCIESDB1.Name = "LCIESDB1"
        Me.LCIESDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIESDB1.Size = New System.Drawing.Size(125, 44)
        Me.LCIESDB1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIESDB1.Text = "LCIESDB"
        Me.LCIESDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIESDB1.TextVisible = False
        '
        'LCIPROPA
        '
        Me.LCIPROPA.Control = Me.ESDB
        Me.LCIPROPA.CustomizationFormText = "LCISatDB"
        Me.LCIPROPA.Location = New System.Drawing.Point(0, 44)
        Me.LCIPROPA.MaxSize = New System.Drawing.Size(125, 44)
        Me.LCIPROPA.MinSize = New System.Drawing.Size(125, 44)
        Me.LCIPROPA.Name = "LCIPROPA"
        Me.LCIPROPA.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPROPA.Size = New System.Drawing.Size(125, 44)
        Me.LCIPROPA.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPROPA.Text = "LCISatDB"
        Me.LCIPROPA.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPROPA.TextVisible = False
        '
        'LCIExternal
        '
        Me.LCIExternal.Control = Me.ExternalConversion
        Me.LCIExternal.CustomizationFormText = "LCISatDB"
        Me.LCIExternal.Location = New System.Drawing.Point(125, 44)
        Me.LCIExternal.MaxSize = New System.Drawing.Size(125, 44)
        Me.LCIExternal.MinSize = New System.Drawing.Size(125, 44)
        Me.LCIExternal.Name = "LCIExternal"
        Me.LCIExternal.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIExternal.Size = New System.Drawing.Size(125, 44)
        Me.LCIExternal.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIExternal.Text = "LCISatDB"
        Me.LCIExternal.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIExternal.TextVisible = False
        '
        'LCIGSOUtilities
        '
        Me.LCIGSOUtilities.Control = Me.GSOUtilities
        Me.LCIGSOUtilities.CustomizationFormText = "LCISatDB"
        Me.LCIGSOUtilities.Location = New System.Drawing.Point(250, 44)
        Me.LCIGSOUtilities.MaxSize = New System.Drawing.Size(125, 44)
        Me.LCIGSOUtilities.MinSize = New System.Drawing.Size(125, 44)
        Me.LCIGSOUtilities.Name = "LCIGSOUtilities"
        Me.LCIGSOUtilities.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGSOUtilities.Size = New System.Drawing.Size(125, 44)
        Me.LCIGSOUtilities.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIGSOUtilities.Text = "LCISatDB"
        Me.LCIGSOUtilities.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGSOUtilities.TextVisible = False
        '
        'LCIESDB3
        '
        Me.LCIESDB3.Control = Me.LinkMgmBtn
        Me.LCIESDB3.CustomizationFormText = "LCIESDB"
        Me.LCIESDB3.Location = New System.Drawing.Point(375, 0)
        Me.LCIESDB3.MaxSize = New System.Drawing.Size(125, 44)
        Me.LCIESDB3.MinSize = New System.Drawing.Size(125, 44)
        Me.LCIESDB3.Name = "LCIESDB3"
        Me.LCIESDB3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIESDB3.Size = New System.Drawing.Size(125, 44)
        Me.LCIESDB3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIESDB3.Text = "LCIESDB"
        Me.LCIESDB3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIESDB3.TextVisible = False
        '
        'LCIGSOUtilities1
        '
        Me.LCIGSOUtilities1.Control = Me.SimpleButton1
        Me.LCIGSOUtilities1.CustomizationFormText = "LCISatDB"
        Me.LCIGSOUtilities1.Location = New System.Drawing.Point(375, 44)
        Me.LCIGSOUtilities1.MaxSize = New System.Drawing.Size(125, 44)
        Me.LCIGSOUtilities1.MinSize = New System.Drawing.Size(125, 44)
        Me.LCIGSOUtilities1.Name = "LCIGSOUtilities1"
        Me.LCIGSOUtilities1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGSOUtilities1.Size = New System.Drawing.Size(125, 44)
        Me.LCIGSOUtilities1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIGSOUtilities1.Text = "LCISatDB"
        Me.LCIGSOUtilities1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGSOUtilities1.TextVisible = False
        '
        'LCGInterfPars
        '
        Me.LCGInterfPars.AllowBorderColorBlending = True
        Me.LCGInterfPars.CaptionImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGInterfPars.CaptionImageOptions.Image = CType(resources.GetObject("LCGInterfPars.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.LCGInterfPars.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SpaceRight, Me.LCIN0I0, Me.LCICI, Me.LCII0, Me.LCIRefBW, Me.LCIESN0I0, Me.LCICANI, Me.LCIESDB2, Me.LCIP1, Me.LCII5, Me.LCIIFICBtn})
        Me.LCGInterfPars.Location = New System.Drawing.Point(0, 176)
        Me.LCGInterfPars.Name = "LCGInterfPars"
        Me.LCGInterfPars.OptionsItemText.TextToControlDistance = 5
        Me.LCGInterfPars.Size = New System.Drawing.Size(506, 138)
        Me.LCGInterfPars.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 5)
        Me.LCGInterfPars.Text = "Interference Threshold"
        '
        'SpaceRight
        '
        Me.SpaceRight.AllowHotTrack = False
        Me.SpaceRight.Location = New System.Drawing.Point(499, 0)
        Me.SpaceRight.MinSize = New System.Drawing.Size(1, 30)
        Me.SpaceRight.Name = "SpaceRight"
        Me.SpaceRight.Size = New System.Drawing.Size(1, 39)
        Me.SpaceRight.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SpaceRight.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIN0I0
        '
        Me.LCIN0I0.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIN0I0.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIN0I0.Control = Me.HomeNoIo
        Me.LCIN0I0.Location = New System.Drawing.Point(0, 39)
        Me.LCIN0I0.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCIN0I0.MinSize = New System.Drawing.Size(125, 39)
        Me.LCIN0I0.Name = "LCIN0I0"
        Me.LCIN0I0.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIN0I0.Size = New System.Drawing.Size(125, 39)
        Me.LCIN0I0.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIN0I0.Text = "No/Io [dB]"
        Me.LCIN0I0.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIN0I0.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIN0I0.TextSize = New System.Drawing.Size(50, 13)
        Me.LCIN0I0.TextToControlDistance = 2
        '
        'LCICI
        '
        Me.LCICI.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCICI.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCICI.Control = Me.HomeCI
        Me.LCICI.Location = New System.Drawing.Point(125, 39)
        Me.LCICI.MaxSize = New System.Drawing.Size(125, 0)
        Me.LCICI.MinSize = New System.Drawing.Size(125, 39)
        Me.LCICI.Name = "LCICI"
        Me.LCICI.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICI.Size = New System.Drawing.Size(125, 39)
        Me.LCICI.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICI.Text = "C/I [dB]"
        Me.LCICI.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCICI.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCICI.TextSize = New System.Drawing.Size(38, 13)
        Me.LCICI.TextToControlDistance = 2
        '
        'LCII0
        '
        Me.LCII0.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCII0.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCII0.Control = Me.HomeIo
        Me.LCII0.Location = New System.Drawing.Point(0, 0)
        Me.LCII0.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCII0.MinSize = New System.Drawing.Size(125, 39)
        Me.LCII0.Name = "LCII0"
        Me.LCII0.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCII0.Size = New System.Drawing.Size(125, 39)
        Me.LCII0.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCII0.Text = "Io [dBW/kHz]"
        Me.LCII0.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCII0.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCII0.TextSize = New System.Drawing.Size(64, 13)
        Me.LCII0.TextToControlDistance = 2
        '
        'LCIRefBW
        '
        Me.LCIRefBW.Control = Me.RefBW
        Me.LCIRefBW.Location = New System.Drawing.Point(125, 0)
        Me.LCIRefBW.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCIRefBW.MinSize = New System.Drawing.Size(125, 39)
        Me.LCIRefBW.Name = "LCIRefBW"
        Me.LCIRefBW.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 5)
        Me.LCIRefBW.Size = New System.Drawing.Size(125, 39)
        Me.LCIRefBW.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIRefBW.Text = "Reference Bandwidth"
        Me.LCIRefBW.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIRefBW.TextSize = New System.Drawing.Size(103, 13)
        '
        'LCIESN0I0
        '
        Me.LCIESN0I0.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIESN0I0.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIESN0I0.Control = Me.HomeEsNoIo
        Me.LCIESN0I0.Location = New System.Drawing.Point(250, 39)
        Me.LCIESN0I0.MaxSize = New System.Drawing.Size(125, 0)
        Me.LCIESN0I0.MinSize = New System.Drawing.Size(125, 39)
        Me.LCIESN0I0.Name = "LCIESN0I0"
        Me.LCIESN0I0.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIESN0I0.Size = New System.Drawing.Size(125, 39)
        Me.LCIESN0I0.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIESN0I0.Text = "Es/(Io+No) [dB]"
        Me.LCIESN0I0.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIESN0I0.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIESN0I0.TextSize = New System.Drawing.Size(77, 13)
        Me.LCIESN0I0.TextToControlDistance = 2
        '
        'LCICANI
        '
        Me.LCICANI.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCICANI.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCICANI.Control = Me.HomeCaNI
        Me.LCICANI.Location = New System.Drawing.Point(375, 39)
        Me.LCICANI.MaxSize = New System.Drawing.Size(125, 0)
        Me.LCICANI.MinSize = New System.Drawing.Size(124, 39)
        Me.LCICANI.Name = "LCICANI"
        Me.LCICANI.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICANI.Size = New System.Drawing.Size(125, 39)
        Me.LCICANI.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICANI.Text = "Ca/(N+I) [dB]"
        Me.LCICANI.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCICANI.TextSize = New System.Drawing.Size(67, 13)
        '
        'LCIESDB2
        '
        Me.LCIESDB2.Control = Me.IoCriterionBtn
        Me.LCIESDB2.CustomizationFormText = "LCIESDB"
        Me.LCIESDB2.Location = New System.Drawing.Point(0, 78)
        Me.LCIESDB2.MaxSize = New System.Drawing.Size(500, 44)
        Me.LCIESDB2.MinSize = New System.Drawing.Size(376, 28)
        Me.LCIESDB2.Name = "LCIESDB2"
        Me.LCIESDB2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIESDB2.Size = New System.Drawing.Size(376, 28)
        Me.LCIESDB2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIESDB2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 0)
        Me.LCIESDB2.Text = "LCIESDB"
        Me.LCIESDB2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIESDB2.TextVisible = False
        '
        'LCIP1
        '
        Me.LCIP1.Control = Me.IoProbability
        Me.LCIP1.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCIP1.Location = New System.Drawing.Point(250, 0)
        Me.LCIP1.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCIP1.MinSize = New System.Drawing.Size(125, 39)
        Me.LCIP1.Name = "LCIP1"
        Me.LCIP1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIP1.Size = New System.Drawing.Size(125, 39)
        Me.LCIP1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIP1.Text = "Probability [%]"
        Me.LCIP1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIP1.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIP1.TextSize = New System.Drawing.Size(72, 13)
        Me.LCIP1.TextToControlDistance = 2
        '
        'LCII5
        '
        Me.LCII5.Control = Me.IoCritName
        Me.LCII5.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCII5.Location = New System.Drawing.Point(375, 0)
        Me.LCII5.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCII5.MinSize = New System.Drawing.Size(124, 39)
        Me.LCII5.Name = "LCII5"
        Me.LCII5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCII5.Size = New System.Drawing.Size(124, 39)
        Me.LCII5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCII5.Text = "Criterion name"
        Me.LCII5.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCII5.TextSize = New System.Drawing.Size(70, 13)
        '
        'LCIIFICBtn
        '
        Me.LCIIFICBtn.Control = Me.IFICProtBtn
        Me.LCIIFICBtn.CustomizationFormText = "LCIESDB"
        Me.LCIIFICBtn.Location = New System.Drawing.Point(376, 78)
        Me.LCIIFICBtn.MaxSize = New System.Drawing.Size(500, 24)
        Me.LCIIFICBtn.MinSize = New System.Drawing.Size(124, 24)
        Me.LCIIFICBtn.Name = "LCIIFICBtn"
        Me.LCIIFICBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIIFICBtn.Size = New System.Drawing.Size(124, 28)
        Me.LCIIFICBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIIFICBtn.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 0)
        Me.LCIIFICBtn.Text = "LCIESDB"
        Me.LCIIFICBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIIFICBtn.TextVisible = False
        '
        'LCGOptions
        '
        Me.LCGOptions.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGOptions.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGOptions.AppearanceGroup.Options.UseBackColor = True
        Me.LCGOptions.AppearanceGroup.Options.UseForeColor = True
        Me.LCGOptions.AppearanceItemCaption.Image = CType(resources.GetObject("LCGOptions.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LCGOptions.AppearanceItemCaption.Options.UseImage = True
        Me.LCGOptions.CaptionImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGOptions.CaptionImageOptions.Image = CType(resources.GetObject("LCGOptions.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.LCGOptions.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIDataStorage, Me.LCI363, Me.LCI1, Me.LCIAntennaPatterns})
        Me.LCGOptions.Location = New System.Drawing.Point(0, 434)
        Me.LCGOptions.Name = "LCGOptions"
        Me.LCGOptions.OptionsItemText.TextToControlDistance = 5
        Me.LCGOptions.Size = New System.Drawing.Size(506, 74)
        Me.LCGOptions.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LCGOptions.Text = "Options"
        '
        'LCIDataStorage
        '
        Me.LCIDataStorage.Control = Me.DataStorage
        Me.LCIDataStorage.CustomizationFormText = "LCISatDB"
        Me.LCIDataStorage.Location = New System.Drawing.Point(0, 0)
        Me.LCIDataStorage.MaxSize = New System.Drawing.Size(125, 37)
        Me.LCIDataStorage.MinSize = New System.Drawing.Size(125, 37)
        Me.LCIDataStorage.Name = "LCIDataStorage"
        Me.LCIDataStorage.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 2, 2)
        Me.LCIDataStorage.Size = New System.Drawing.Size(125, 37)
        Me.LCIDataStorage.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDataStorage.Text = "LCISatDB"
        Me.LCIDataStorage.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIDataStorage.TextVisible = False
        '
        'LCI363
        '
        Me.LCI363.Control = Me.REC363
        Me.LCI363.CustomizationFormText = "LCINoFiltering"
        Me.LCI363.Location = New System.Drawing.Point(125, 0)
        Me.LCI363.MaxSize = New System.Drawing.Size(125, 37)
        Me.LCI363.MinSize = New System.Drawing.Size(125, 37)
        Me.LCI363.Name = "LCI363"
        Me.LCI363.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCI363.Size = New System.Drawing.Size(125, 37)
        Me.LCI363.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI363.Text = "LCINoFiltering"
        Me.LCI363.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI363.TextVisible = False
        '
        'LCI1
        '
        Me.LCI1.Control = Me.MapPostProcessing
        Me.LCI1.CustomizationFormText = "LCINoFiltering"
        Me.LCI1.Location = New System.Drawing.Point(250, 0)
        Me.LCI1.MaxSize = New System.Drawing.Size(125, 37)
        Me.LCI1.MinSize = New System.Drawing.Size(125, 37)
        Me.LCI1.Name = "LCI1"
        Me.LCI1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCI1.Size = New System.Drawing.Size(125, 37)
        Me.LCI1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI1.Text = "LCINoFiltering"
        Me.LCI1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI1.TextVisible = False
        '
        'LCIAntennaPatterns
        '
        Me.LCIAntennaPatterns.Control = Me.AntennaPatterns
        Me.LCIAntennaPatterns.CustomizationFormText = "LCIAntennaPatterns"
        Me.LCIAntennaPatterns.Location = New System.Drawing.Point(375, 0)
        Me.LCIAntennaPatterns.MaxSize = New System.Drawing.Size(125, 37)
        Me.LCIAntennaPatterns.MinSize = New System.Drawing.Size(125, 37)
        Me.LCIAntennaPatterns.Name = "LCIAntennaPatterns"
        Me.LCIAntennaPatterns.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAntennaPatterns.Size = New System.Drawing.Size(125, 37)
        Me.LCIAntennaPatterns.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAntennaPatterns.Text = "LCIAntennaPatterns"
        Me.LCIAntennaPatterns.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaPatterns.TextVisible = False
        '
        'EmptySpaceCENTRAL
        '
        Me.EmptySpaceCENTRAL.AllowHotTrack = False
        Me.EmptySpaceCENTRAL.Location = New System.Drawing.Point(506, 0)
        Me.EmptySpaceCENTRAL.MaxSize = New System.Drawing.Size(1, 0)
        Me.EmptySpaceCENTRAL.MinSize = New System.Drawing.Size(1, 10)
        Me.EmptySpaceCENTRAL.Name = "EmptySpaceCENTRAL"
        Me.EmptySpaceCENTRAL.Size = New System.Drawing.Size(1, 508)
        Me.EmptySpaceCENTRAL.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceCENTRAL.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIStartButton
        '
        Me.LCIStartButton.Control = Me.StartButton
        Me.LCIStartButton.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIStartButton.Location = New System.Drawing.Point(114, 508)
        Me.LCIStartButton.MinSize = New System.Drawing.Size(1, 80)
        Me.LCIStartButton.Name = "LCIStartButton"
        Me.LCIStartButton.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 4)
        Me.LCIStartButton.Size = New System.Drawing.Size(628, 82)
        Me.LCIStartButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIStartButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIStartButton.TextVisible = False
        '
        'LCIQUIT
        '
        Me.LCIQUIT.Control = Me.CloseButton
        Me.LCIQUIT.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIQUIT.CustomizationFormText = "LCIStartButton"
        Me.LCIQUIT.Location = New System.Drawing.Point(892, 508)
        Me.LCIQUIT.MaxSize = New System.Drawing.Size(104, 0)
        Me.LCIQUIT.MinSize = New System.Drawing.Size(104, 80)
        Me.LCIQUIT.Name = "LCIQUIT"
        Me.LCIQUIT.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 4)
        Me.LCIQUIT.Size = New System.Drawing.Size(104, 82)
        Me.LCIQUIT.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIQUIT.Text = "LCIStartButton"
        Me.LCIQUIT.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIQUIT.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.FASTbtn
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 508)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(114, 27)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CONTINUOSbtn
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 535)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(114, 26)
        Me.LayoutControlItem3.Text = "LayoutControlItem2"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.SINGLEbtn
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 561)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 4)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(114, 29)
        Me.LayoutControlItem4.Text = "LayoutControlItem2"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LCIMultiRun
        '
        Me.LCIMultiRun.Control = Me.MultiRunBtn
        Me.LCIMultiRun.CustomizationFormText = "LCISatDB"
        Me.LCIMultiRun.Location = New System.Drawing.Point(742, 508)
        Me.LCIMultiRun.MaxSize = New System.Drawing.Size(150, 44)
        Me.LCIMultiRun.MinSize = New System.Drawing.Size(150, 44)
        Me.LCIMultiRun.Name = "LCIMultiRun"
        Me.LCIMultiRun.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIMultiRun.Size = New System.Drawing.Size(150, 82)
        Me.LCIMultiRun.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMultiRun.Text = "LCISatDB"
        Me.LCIMultiRun.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMultiRun.TextVisible = False
        '
        'NoFiltering
        '
        Me.NoFiltering.AllowFocus = False
        Me.NoFiltering.Appearance.BackColor = System.Drawing.Color.Firebrick
        Me.NoFiltering.Appearance.BackColor2 = System.Drawing.Color.DarkRed
        Me.NoFiltering.Appearance.BorderColor = System.Drawing.Color.Black
        Me.NoFiltering.Appearance.ForeColor = System.Drawing.Color.White
        Me.NoFiltering.Appearance.Options.UseBackColor = True
        Me.NoFiltering.Appearance.Options.UseBorderColor = True
        Me.NoFiltering.Appearance.Options.UseForeColor = True
        Me.NoFiltering.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.NoFiltering.AppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.NoFiltering.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.NoFiltering.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NoFiltering.AppearanceHovered.Options.UseBackColor = True
        Me.NoFiltering.AppearanceHovered.Options.UseBorderColor = True
        Me.NoFiltering.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.NoFiltering.AppearancePressed.BackColor2 = System.Drawing.Color.ForestGreen
        Me.NoFiltering.AppearancePressed.BorderColor = System.Drawing.Color.Black
        Me.NoFiltering.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFiltering.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.NoFiltering.AppearancePressed.Options.UseBackColor = True
        Me.NoFiltering.AppearancePressed.Options.UseBorderColor = True
        Me.NoFiltering.AppearancePressed.Options.UseFont = True
        Me.NoFiltering.AppearancePressed.Options.UseForeColor = True
        Me.NoFiltering.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NoFiltering.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.NoFiltering.Location = New System.Drawing.Point(106, 281)
        Me.NoFiltering.Name = "NoFiltering"
        Me.NoFiltering.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.NoFiltering.Size = New System.Drawing.Size(182, 20)
        Me.NoFiltering.StyleController = Me.LayoutControlMain
        Me.NoFiltering.TabIndex = 19
        Me.NoFiltering.Text = "No Filtering"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.AllowFocus = False
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SimpleButton2.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Snow
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseBorderColor = True
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.SimpleButton2.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.SimpleButton2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SimpleButton2.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton2.AppearanceHovered.Options.UseBorderColor = True
        Me.SimpleButton2.AppearanceHovered.Options.UseForeColor = True
        Me.SimpleButton2.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.SimpleButton2.AppearancePressed.Options.UseBorderColor = True
        Me.SimpleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton2.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton2.Location = New System.Drawing.Point(5, 458)
        Me.SimpleButton2.MaximumSize = New System.Drawing.Size(106, 40)
        Me.SimpleButton2.MinimumSize = New System.Drawing.Size(106, 40)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(106, 40)
        Me.SimpleButton2.TabIndex = 40
        Me.SimpleButton2.Text = "SETFILE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GENERATOR"
        '
        'LCIGSOUtilities2
        '
        Me.LCIGSOUtilities2.Control = Me.SimpleButton2
        Me.LCIGSOUtilities2.CustomizationFormText = "LCISatDB"
        Me.LCIGSOUtilities2.Location = New System.Drawing.Point(0, 132)
        Me.LCIGSOUtilities2.MaxSize = New System.Drawing.Size(110, 44)
        Me.LCIGSOUtilities2.MinSize = New System.Drawing.Size(110, 44)
        Me.LCIGSOUtilities2.Name = "LCIGSOUtilities2"
        Me.LCIGSOUtilities2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGSOUtilities2.Size = New System.Drawing.Size(744, 44)
        Me.LCIGSOUtilities2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIGSOUtilities2.Text = "LCISatDB"
        Me.LCIGSOUtilities2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGSOUtilities2.TextVisible = False
        '
        'SetupForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 590)
        Me.Controls.Add(Me.LayoutControlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.IconOptions.Icon = CType(resources.GetObject("SetupForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinMaskColor = System.Drawing.Color.White
        Me.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.SlateGray
        Me.LookAndFeel.SkinName = "Visual Studio 2013 Light"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "SetupForm"
        Me.Text = "HomeForm"
        CType(Me.LayoutControlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControlMain.ResumeLayout(False)
        CType(Me.SetupFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RefBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VRDataLoopBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VRNoiseTemperature.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VRMaximumGain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VRAntenna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VRID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VRtype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VRCarrierLoopBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomeEsNoIo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomeCI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomeCaNI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomeNoIo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomeIo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimDuration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VTCarrierFrequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VTRSPowerLevel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VTMaximumGain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VTAntenna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VTID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VTType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VTModulationScheme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IoProbability.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IoCritName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGmain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGrightPart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDGVictimSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGVT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGVRSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRtype, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRAnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINoise, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICarrierLoop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDataLoop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGVTSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVTtype, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVTID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVTAnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVTMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRFPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVCarrierFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVTModulationScheme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGInterferer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISingleLinkMetrics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGLeftPart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITimeFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGetDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISaveButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILoadButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISaveButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINewButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISetupFileLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGUtilities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIESDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPROPA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIExternal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGSOUtilities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIESDB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGSOUtilities1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGInterfPars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpaceRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIN0I0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRefBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIESN0I0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICANI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIESDB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIFICBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDataStorage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaPatterns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceCENTRAL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStartButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQUIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMultiRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGSOUtilities2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
