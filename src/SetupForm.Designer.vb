Partial Class SetupForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupForm))
        Me.LayoutControlMain = New DevExpress.XtraLayout.LayoutControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SetupFile = New DevExpress.XtraEditors.TextEdit()
        Me.SingleLinkMetricsBtn = New DevExpress.XtraEditors.CheckButton()
        Me.RefBW = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.FASTbtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NewButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LoadDateAndTime = New DevExpress.XtraEditors.SimpleButton()
        Me.SatDB = New DevExpress.XtraEditors.SimpleButton()
        Me.StartButton = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Link = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Frequency = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VRDataLoopBW = New DevExpress.XtraEditors.TextEdit()
        Me.VRNoiseTemperature = New DevExpress.XtraEditors.TextEdit()
        Me.VRMaximumGain = New DevExpress.XtraEditors.TextEdit()
        Me.VRAntenna = New DevExpress.XtraEditors.TextEdit()
        Me.VRID = New DevExpress.XtraEditors.TextEdit()
        Me.VRtype = New DevExpress.XtraEditors.TextEdit()
        Me.VRCarrierLoopBW = New DevExpress.XtraEditors.TextEdit()
        Me.HomeEsNoIo = New DevExpress.XtraEditors.TextEdit()
        Me.HomeCI = New DevExpress.XtraEditors.TextEdit()
        Me.HomeCaNI = New DevExpress.XtraEditors.TextEdit()
        Me.HomeNoIo = New DevExpress.XtraEditors.TextEdit()
        Me.HomeIo = New DevExpress.XtraEditors.TextEdit()
        Me.TimeStep = New DevExpress.XtraEditors.TextEdit()
        Me.SaveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LoadButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SimDuration = New DevExpress.XtraEditors.TextEdit()
        Me.VTCarrierFrequency = New DevExpress.XtraEditors.TextEdit()
        Me.VTRSPowerLevel = New DevExpress.XtraEditors.TextEdit()
        Me.VTMaximumGain = New DevExpress.XtraEditors.TextEdit()
        Me.VTAntenna = New DevExpress.XtraEditors.TextEdit()
        Me.VTID = New DevExpress.XtraEditors.TextEdit()
        Me.VTType = New DevExpress.XtraEditors.TextEdit()
        Me.VTModulationScheme = New DevExpress.XtraEditors.TextEdit()
        Me.EpochTime = New DevExpress.XtraEditors.TextEdit()
        Me.REC363 = New DevExpress.XtraEditors.CheckButton()
        Me.EpochDate = New DevExpress.XtraEditors.DateEdit()
        Me.AntennaPatternPreview = New DevExpress.XtraEditors.SimpleButton()
        Me.GSOUtilities = New DevExpress.XtraEditors.SimpleButton()
        Me.ExternalConversion = New DevExpress.XtraEditors.SimpleButton()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DataStorage = New DevExpress.XtraEditors.SimpleButton()
        Me.ESDB = New DevExpress.XtraEditors.SimpleButton()
        Me.AreaTool = New DevExpress.XtraEditors.SimpleButton()
        Me.CONTINUOSbtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SINGLEbtn = New DevExpress.XtraEditors.SimpleButton()
        Me.MapPostProcessing = New DevExpress.XtraEditors.CheckButton()
        Me.MultiRunBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.IoCriterionBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LinkMgmBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveAsButton = New DevExpress.XtraEditors.SimpleButton()
        Me.IoProbability = New DevExpress.XtraEditors.TextEdit()
        Me.IoCritName = New DevExpress.XtraEditors.TextEdit()
        Me.IFICProtBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LCGmain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGrightPart = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.CDGVictimSummary = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGVT = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGVRSummary = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIVRtype = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVRID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVRAnt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMax = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINoise = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICarrierLoop = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDataLoop = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGVTSummary = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIVTtype = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVTID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVTAnt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVTMax = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVRFPower = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVCarrierFreq = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVTModulationScheme = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGVR = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGInterferer = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIGrid = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISingleLinkMetrics = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGLeftPart = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCITimeFrame = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIStep = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDuration = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGetDateTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGFile = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCISaveButton1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILoadButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISaveButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINewButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISetupFileLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGUtilities = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCISatDB = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAntennaPatterns1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIESDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPROPA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIExternal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGSOUtilities = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIESDB3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGSOUtilities1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGInterfPars = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SpaceRight = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIN0I0 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCII0 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRefBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIESN0I0 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICANI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIESDB2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIP1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCII5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIFICBtn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGOptions = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIDataStorage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI363 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceCENTRAL = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIStartButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQUIT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMultiRun = New DevExpress.XtraLayout.LayoutControlItem()
        Me.NoFiltering = New DevExpress.XtraEditors.CheckButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LCIGSOUtilities2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.AntennaPatterns = New DevExpress.XtraEditors.SimpleButton()
        Me.LCIAntennaPatterns = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControlMain.SuspendLayout()
        CType(Me.SetupFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RefBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VRDataLoopBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VRNoiseTemperature.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VRMaximumGain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VRAntenna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VRID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VRtype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VRCarrierLoopBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomeEsNoIo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomeCI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomeCaNI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomeNoIo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomeIo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimDuration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VTCarrierFrequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VTRSPowerLevel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VTMaximumGain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VTAntenna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VTID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VTType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VTModulationScheme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IoProbability.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IoCritName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGmain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGrightPart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDGVictimSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGVT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGVRSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRtype, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRAnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINoise, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICarrierLoop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDataLoop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGVTSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVTtype, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVTID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVTAnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVTMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRFPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVCarrierFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVTModulationScheme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGInterferer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISingleLinkMetrics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGLeftPart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITimeFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGetDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISaveButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILoadButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISaveButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINewButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISetupFileLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIESDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPROPA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIExternal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGSOUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIESDB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGSOUtilities1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGInterfPars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpaceRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIN0I0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRefBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIESN0I0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICANI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIESDB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIFICBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDataStorage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaPatterns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceCENTRAL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStartButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQUIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMultiRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGSOUtilities2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControlMain
        '
        Me.LayoutControlMain.Controls.Add(Me.Label1)
        Me.LayoutControlMain.Controls.Add(Me.SetupFile)
        Me.LayoutControlMain.Controls.Add(Me.SingleLinkMetricsBtn)
        Me.LayoutControlMain.Controls.Add(Me.RefBW)
        Me.LayoutControlMain.Controls.Add(Me.FASTbtn)
        Me.LayoutControlMain.Controls.Add(Me.NewButton)
        Me.LayoutControlMain.Controls.Add(Me.LoadDateAndTime)
        Me.LayoutControlMain.Controls.Add(Me.SatDB)
        Me.LayoutControlMain.Controls.Add(Me.StartButton)
        Me.LayoutControlMain.Controls.Add(Me.GridControl1)
        Me.LayoutControlMain.Controls.Add(Me.VRDataLoopBW)
        Me.LayoutControlMain.Controls.Add(Me.VRNoiseTemperature)
        Me.LayoutControlMain.Controls.Add(Me.VRMaximumGain)
        Me.LayoutControlMain.Controls.Add(Me.VRAntenna)
        Me.LayoutControlMain.Controls.Add(Me.VRID)
        Me.LayoutControlMain.Controls.Add(Me.VRtype)
        Me.LayoutControlMain.Controls.Add(Me.VRCarrierLoopBW)
        Me.LayoutControlMain.Controls.Add(Me.HomeEsNoIo)
        Me.LayoutControlMain.Controls.Add(Me.HomeCI)
        Me.LayoutControlMain.Controls.Add(Me.HomeCaNI)
        Me.LayoutControlMain.Controls.Add(Me.HomeNoIo)
        Me.LayoutControlMain.Controls.Add(Me.HomeIo)
        Me.LayoutControlMain.Controls.Add(Me.TimeStep)
        Me.LayoutControlMain.Controls.Add(Me.SaveButton)
        Me.LayoutControlMain.Controls.Add(Me.LoadButton)
        Me.LayoutControlMain.Controls.Add(Me.SimDuration)
        Me.LayoutControlMain.Controls.Add(Me.VTCarrierFrequency)
        Me.LayoutControlMain.Controls.Add(Me.VTRSPowerLevel)
        Me.LayoutControlMain.Controls.Add(Me.VTMaximumGain)
        Me.LayoutControlMain.Controls.Add(Me.VTAntenna)
        Me.LayoutControlMain.Controls.Add(Me.VTID)
        Me.LayoutControlMain.Controls.Add(Me.VTType)
        Me.LayoutControlMain.Controls.Add(Me.VTModulationScheme)
        Me.LayoutControlMain.Controls.Add(Me.EpochTime)
        Me.LayoutControlMain.Controls.Add(Me.REC363)
        Me.LayoutControlMain.Controls.Add(Me.EpochDate)
        Me.LayoutControlMain.Controls.Add(Me.AntennaPatternPreview)
        Me.LayoutControlMain.Controls.Add(Me.GSOUtilities)
        Me.LayoutControlMain.Controls.Add(Me.ExternalConversion)
        Me.LayoutControlMain.Controls.Add(Me.CloseButton)
        Me.LayoutControlMain.Controls.Add(Me.DataStorage)
        Me.LayoutControlMain.Controls.Add(Me.ESDB)
        Me.LayoutControlMain.Controls.Add(Me.AreaTool)
        Me.LayoutControlMain.Controls.Add(Me.CONTINUOSbtn)
        Me.LayoutControlMain.Controls.Add(Me.SINGLEbtn)
        Me.LayoutControlMain.Controls.Add(Me.MapPostProcessing)
        Me.LayoutControlMain.Controls.Add(Me.MultiRunBtn)
        Me.LayoutControlMain.Controls.Add(Me.IoCriterionBtn)
        Me.LayoutControlMain.Controls.Add(Me.LinkMgmBtn)
        Me.LayoutControlMain.Controls.Add(Me.SimpleButton1)
        Me.LayoutControlMain.Controls.Add(Me.SaveAsButton)
        Me.LayoutControlMain.Controls.Add(Me.IoProbability)
        Me.LayoutControlMain.Controls.Add(Me.IoCritName)
        Me.LayoutControlMain.Controls.Add(Me.IFICProtBtn)
        Me.LayoutControlMain.Controls.Add(Me.AntennaPatterns)
        Me.LayoutControlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControlMain.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlMain.Name = "LayoutControlMain"
        Me.LayoutControlMain.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(1106, 291, 602, 547))
        Me.LayoutControlMain.OptionsView.AllowGlyphSkinning = True
        Me.LayoutControlMain.OptionsView.UseParentAutoScaleFactor = True
        Me.LayoutControlMain.Root = Me.LCGmain
        Me.LayoutControlMain.Size = New System.Drawing.Size(996, 590)
        Me.LayoutControlMain.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.Label1.MinimumSize = New System.Drawing.Size(0, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(500, 20)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "SETFILE MANAGEMENT"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SetupFile
        '
        Me.SetupFile.EditValue = "TEST SETFILE . XML"
        Me.SetupFile.Enabled = False
        Me.SetupFile.Location = New System.Drawing.Point(5, 51)
        Me.SetupFile.MaximumSize = New System.Drawing.Size(120, 26)
        Me.SetupFile.MinimumSize = New System.Drawing.Size(496, 26)
        Me.SetupFile.Name = "SetupFile"
        Me.SetupFile.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SetupFile.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.SetupFile.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.SetupFile.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.SetupFile.Properties.Appearance.Options.UseBackColor = True
        Me.SetupFile.Properties.Appearance.Options.UseBorderColor = True
        Me.SetupFile.Properties.Appearance.Options.UseFont = True
        Me.SetupFile.Properties.Appearance.Options.UseForeColor = True
        Me.SetupFile.Properties.Appearance.Options.UseTextOptions = True
        Me.SetupFile.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SetupFile.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.SetupFile.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.SetupFile.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.SetupFile.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.SlateGray
        Me.SetupFile.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.SetupFile.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.SetupFile.Properties.AppearanceDisabled.Options.UseFont = True
        Me.SetupFile.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.SetupFile.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SetupFile.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SetupFile.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SetupFile.Size = New System.Drawing.Size(496, 26)
        Me.SetupFile.StyleController = Me.LayoutControlMain
        Me.SetupFile.TabIndex = 49
        '
        'SingleLinkMetricsBtn
        '
        Me.SingleLinkMetricsBtn.AllowFocus = False
        Me.SingleLinkMetricsBtn.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.SingleLinkMetricsBtn.Appearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.SingleLinkMetricsBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SingleLinkMetricsBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.SingleLinkMetricsBtn.Appearance.Options.UseBackColor = True
        Me.SingleLinkMetricsBtn.Appearance.Options.UseBorderColor = True
        Me.SingleLinkMetricsBtn.Appearance.Options.UseFont = True
        Me.SingleLinkMetricsBtn.Appearance.Options.UseForeColor = True
        Me.SingleLinkMetricsBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SingleLinkMetricsBtn.Location = New System.Drawing.Point(512, 469)
        Me.SingleLinkMetricsBtn.MinimumSize = New System.Drawing.Size(479, 26)
        Me.SingleLinkMetricsBtn.Name = "SingleLinkMetricsBtn"
        Me.SingleLinkMetricsBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.SingleLinkMetricsBtn.Size = New System.Drawing.Size(479, 26)
        Me.SingleLinkMetricsBtn.StyleController = Me.LayoutControlMain
        Me.SingleLinkMetricsBtn.TabIndex = 47
        Me.SingleLinkMetricsBtn.Text = "SINGLE INTERFERER METRICS OUTPUTS"
        Me.SingleLinkMetricsBtn.ToolTip = "If enabled, the interference metrics time-series for each interferer are stored f" &
    "or post-processing visualization and output."
        '
        'RefBW
        '
        Me.RefBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RefBW.EditValue = "1 kHz"
        Me.RefBW.Location = New System.Drawing.Point(130, 219)
        Me.RefBW.MaximumSize = New System.Drawing.Size(121, 0)
        Me.RefBW.MinimumSize = New System.Drawing.Size(121, 0)
        Me.RefBW.Name = "RefBW"
        Me.RefBW.Properties.AllowFocused = False
        Me.RefBW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RefBW.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RefBW.Properties.Appearance.Options.UseBackColor = True
        Me.RefBW.Properties.Appearance.Options.UseBorderColor = True
        Me.RefBW.Properties.Appearance.Options.UseTextOptions = True
        Me.RefBW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RefBW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.RefBW.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RefBW.Properties.DropDownRows = 6
        Me.RefBW.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.RefBW.Size = New System.Drawing.Size(121, 20)
        Me.RefBW.StyleController = Me.LayoutControlMain
        Me.RefBW.TabIndex = 46
        '
        'FASTbtn
        '
        Me.FASTbtn.AllowFocus = False
        Me.FASTbtn.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.FASTbtn.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.FASTbtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.FASTbtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.FASTbtn.Appearance.Options.UseBackColor = True
        Me.FASTbtn.Appearance.Options.UseBorderColor = True
        Me.FASTbtn.Appearance.Options.UseFont = True
        Me.FASTbtn.Appearance.Options.UseForeColor = True
        Me.FASTbtn.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FASTbtn.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.FASTbtn.AppearancePressed.Options.UseBackColor = True
        Me.FASTbtn.AppearancePressed.Options.UseFont = True
        Me.FASTbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FASTbtn.Location = New System.Drawing.Point(2, 510)
        Me.FASTbtn.MaximumSize = New System.Drawing.Size(110, 24)
        Me.FASTbtn.MinimumSize = New System.Drawing.Size(110, 24)
        Me.FASTbtn.Name = "FASTbtn"
        Me.FASTbtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.FASTbtn.Size = New System.Drawing.Size(110, 24)
        Me.FASTbtn.StyleController = Me.LayoutControlMain
        Me.FASTbtn.TabIndex = 45
        Me.FASTbtn.Text = "FAST MODE"
        '
        'NewButton
        '
        Me.NewButton.AllowFocus = False
        Me.NewButton.Appearance.BackColor = System.Drawing.Color.White
        Me.NewButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.NewButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NewButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.NewButton.Appearance.Options.UseBackColor = True
        Me.NewButton.Appearance.Options.UseBorderColor = True
        Me.NewButton.Appearance.Options.UseFont = True
        Me.NewButton.Appearance.Options.UseForeColor = True
        Me.NewButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.NewButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.NewButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.NewButton.AppearanceHovered.Options.UseBackColor = True
        Me.NewButton.AppearanceHovered.Options.UseBorderColor = True
        Me.NewButton.AppearanceHovered.Options.UseForeColor = True
        Me.NewButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NewButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.NewButton.ImageOptions.Image = CType(resources.GetObject("NewButton.ImageOptions.Image"), System.Drawing.Image)
        Me.NewButton.ImageOptions.ImageUri.Uri = "Clear;Size32x32;GrayScaled"
        Me.NewButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.NewButton.Location = New System.Drawing.Point(379, 26)
        Me.NewButton.MaximumSize = New System.Drawing.Size(123, 24)
        Me.NewButton.MinimumSize = New System.Drawing.Size(78, 24)
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(122, 24)
        Me.NewButton.StyleController = Me.LayoutControlMain
        Me.NewButton.TabIndex = 43
        Me.NewButton.Text = "New"
        Me.NewButton.ToolTip = "New setfile"
        '
        'LoadDateAndTime
        '
        Me.LoadDateAndTime.AllowFocus = False
        Me.LoadDateAndTime.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LoadDateAndTime.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.LoadDateAndTime.Appearance.Font = New System.Drawing.Font("Tahoma", 6.25!, System.Drawing.FontStyle.Bold)
        Me.LoadDateAndTime.Appearance.ForeColor = System.Drawing.Color.White
        Me.LoadDateAndTime.Appearance.Options.UseBackColor = True
        Me.LoadDateAndTime.Appearance.Options.UseBorderColor = True
        Me.LoadDateAndTime.Appearance.Options.UseFont = True
        Me.LoadDateAndTime.Appearance.Options.UseForeColor = True
        Me.LoadDateAndTime.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.LoadDateAndTime.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.LoadDateAndTime.AppearanceHovered.Options.UseBackColor = True
        Me.LoadDateAndTime.AppearanceHovered.Options.UseForeColor = True
        Me.LoadDateAndTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadDateAndTime.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LoadDateAndTime.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.LoadDateAndTime.Location = New System.Drawing.Point(5, 151)
        Me.LoadDateAndTime.Name = "LoadDateAndTime"
        Me.LoadDateAndTime.Size = New System.Drawing.Size(246, 17)
        Me.LoadDateAndTime.StyleController = Me.LayoutControlMain
        Me.LoadDateAndTime.TabIndex = 41
        Me.LoadDateAndTime.Text = "Get Date and Time"
        '
        'SatDB
        '
        Me.SatDB.AllowFocus = False
        Me.SatDB.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SatDB.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SatDB.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SatDB.Appearance.ForeColor = System.Drawing.Color.Snow
        Me.SatDB.Appearance.Options.UseBackColor = True
        Me.SatDB.Appearance.Options.UseBorderColor = True
        Me.SatDB.Appearance.Options.UseFont = True
        Me.SatDB.Appearance.Options.UseForeColor = True
        Me.SatDB.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.SatDB.AppearanceHovered.BorderColor = System.Drawing.Color.LightSlateGray
        Me.SatDB.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SatDB.AppearanceHovered.Options.UseBackColor = True
        Me.SatDB.AppearanceHovered.Options.UseBorderColor = True
        Me.SatDB.AppearanceHovered.Options.UseForeColor = True
        Me.SatDB.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.SatDB.AppearancePressed.Options.UseBorderColor = True
        Me.SatDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SatDB.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SatDB.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SatDB.Location = New System.Drawing.Point(5, 342)
        Me.SatDB.MaximumSize = New System.Drawing.Size(121, 40)
        Me.SatDB.MinimumSize = New System.Drawing.Size(121, 40)
        Me.SatDB.Name = "SatDB"
        Me.SatDB.Size = New System.Drawing.Size(121, 40)
        Me.SatDB.StyleController = Me.LayoutControlMain
        Me.SatDB.TabIndex = 40
        Me.SatDB.Text = "SATELLITES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DATABASE"
        Me.SatDB.ToolTip = "Open Satellite DB management window"
        '
        'StartButton
        '
        Me.StartButton.AllowFocus = False
        Me.StartButton.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.StartButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.StartButton.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.StartButton.Appearance.Options.UseBackColor = True
        Me.StartButton.Appearance.Options.UseBorderColor = True
        Me.StartButton.Appearance.Options.UseFont = True
        Me.StartButton.Appearance.Options.UseForeColor = True
        Me.StartButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StartButton.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.StartButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.StartButton.AppearanceHovered.Options.UseBackColor = True
        Me.StartButton.AppearanceHovered.Options.UseBorderColor = True
        Me.StartButton.AppearanceHovered.Options.UseForeColor = True
        Me.StartButton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.StartButton.AppearancePressed.Options.UseBorderColor = True
        Me.StartButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.StartButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.StartButton.ImageOptions.ImageUri.Uri = "Forward;Size32x32;GrayScaled"
        Me.StartButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.StartButton.Location = New System.Drawing.Point(114, 510)
        Me.StartButton.MinimumSize = New System.Drawing.Size(0, 60)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(626, 76)
        Me.StartButton.StyleController = Me.LayoutControlMain
        Me.StartButton.TabIndex = 38
        Me.StartButton.Text = "Start Simulation"
        '
        'GridControl1
        '
        Me.GridControl1.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GridControl1.EmbeddedNavigator.Appearance.BackColor = System.Drawing.Color.White
        Me.GridControl1.EmbeddedNavigator.Appearance.Options.UseBackColor = True
        Me.GridControl1.Location = New System.Drawing.Point(512, 254)
        Me.GridControl1.LookAndFeel.SkinName = "Visual Studio 2013 Light"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(1)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Padding = New System.Windows.Forms.Padding(1)
        Me.GridControl1.Size = New System.Drawing.Size(476, 211)
        Me.GridControl1.TabIndex = 37
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.ActiveFilterEnabled = False
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Row.Options.UseTextOptions = True
        Me.GridView1.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ID, Me.Link, Me.TX, Me.RX, Me.Frequency})
        Me.GridView1.FixedLineWidth = 1
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupFormat = ""
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowColumnResizing = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsFind.ShowClearButton = False
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsFind.ShowFindButton = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsSelection.EnableAppearanceHideSelection = False
        Me.GridView1.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView1.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateFocusedItem
        Me.GridView1.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Full
        Me.GridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'ID
        '
        Me.ID.AppearanceHeader.BackColor = System.Drawing.Color.LightSlateGray
        Me.ID.AppearanceHeader.BorderColor = System.Drawing.Color.Transparent
        Me.ID.AppearanceHeader.Options.UseBackColor = True
        Me.ID.AppearanceHeader.Options.UseBorderColor = True
        Me.ID.Caption = "SUBSET"
        Me.ID.FieldName = "ID"
        Me.ID.MaxWidth = 60
        Me.ID.MinWidth = 60
        Me.ID.Name = "ID"
        Me.ID.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
        Me.ID.Visible = True
        Me.ID.VisibleIndex = 0
        Me.ID.Width = 60
        '
        'Link
        '
        Me.Link.AppearanceHeader.BorderColor = System.Drawing.Color.Transparent
        Me.Link.AppearanceHeader.Options.UseBorderColor = True
        Me.Link.Caption = "SYSTEMS"
        Me.Link.MaxWidth = 70
        Me.Link.MinWidth = 70
        Me.Link.Name = "Link"
        Me.Link.OptionsColumn.AllowEdit = False
        Me.Link.OptionsColumn.AllowFocus = False
        Me.Link.Visible = True
        Me.Link.VisibleIndex = 1
        Me.Link.Width = 70
        '
        'TX
        '
        Me.TX.Caption = "TRANSMITTER"
        Me.TX.MaxWidth = 90
        Me.TX.MinWidth = 90
        Me.TX.Name = "TX"
        Me.TX.OptionsColumn.AllowEdit = False
        Me.TX.OptionsColumn.AllowFocus = False
        Me.TX.Visible = True
        Me.TX.VisibleIndex = 2
        Me.TX.Width = 90
        '
        'RX
        '
        Me.RX.Caption = "RECEIVER"
        Me.RX.MaxWidth = 90
        Me.RX.MinWidth = 90
        Me.RX.Name = "RX"
        Me.RX.OptionsColumn.AllowEdit = False
        Me.RX.OptionsColumn.AllowFocus = False
        Me.RX.Visible = True
        Me.RX.VisibleIndex = 3
        Me.RX.Width = 90
        '
        'Frequency
        '
        Me.Frequency.Caption = "FREQUENCY"
        Me.Frequency.MaxWidth = 90
        Me.Frequency.MinWidth = 90
        Me.Frequency.Name = "Frequency"
        Me.Frequency.OptionsColumn.AllowEdit = False
        Me.Frequency.OptionsColumn.AllowFocus = False
        Me.Frequency.Visible = True
        Me.Frequency.VisibleIndex = 4
        Me.Frequency.Width = 90
        '
        'VRDataLoopBW
        '
        Me.VRDataLoopBW.Enabled = False
        Me.VRDataLoopBW.Location = New System.Drawing.Point(619, 199)
        Me.VRDataLoopBW.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VRDataLoopBW.Name = "VRDataLoopBW"
        Me.VRDataLoopBW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.VRDataLoopBW.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.VRDataLoopBW.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.VRDataLoopBW.Properties.Appearance.Options.UseBackColor = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
