Partial Class InterferanceStatsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InterferanceStatsDisplay))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.SetIoCriterionBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.ExportRefBW = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BOXReferenceTime = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelUnderChart = New DevExpress.XtraEditors.LabelControl()
        Me.MarkerPanel = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.IoColorPick = New DevExpress.XtraEditors.ColorPickEdit()
        Me.ResolutionBox = New DevExpress.XtraEditors.TextEdit()
        Me.Chart = New DevExpress.XtraCharts.ChartControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PrintButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ImageButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ReferenceBWlabel = New DevExpress.XtraEditors.LabelControl()
        Me.CDFButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ResolutionExport = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.CaNIColorPick = New DevExpress.XtraEditors.ColorPickEdit()
        Me.EsNoIoColorPick = New DevExpress.XtraEditors.ColorPickEdit()
        Me.CIColorPick = New DevExpress.XtraEditors.ColorPickEdit()
        Me.NoIoColorPick = New DevExpress.XtraEditors.ColorPickEdit()
        Me.ExportTS = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Values = New DevExpress.XtraEditors.SimpleButton()
        Me.CDF = New DevExpress.XtraEditors.SimpleButton()
        Me.Histogram = New DevExpress.XtraEditors.SimpleButton()
        Me.AbsoluteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.MarginBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.CaNIBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.EsNoIoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.CIBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NoIoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.IoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.X1 = New DevExpress.XtraEditors.TextEdit()
        Me.X2 = New DevExpress.XtraEditors.TextEdit()
        Me.AutoRangeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Y2 = New DevExpress.XtraEditors.TextEdit()
        Me.Y1 = New DevExpress.XtraEditors.TextEdit()
        Me.BOXTimeSeriesKind = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TXTButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DisplayReferenceBW = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.ChooseLink = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIChart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIMarkerPnl = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGPlotRange = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIX1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIX2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIChartType1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGChartType = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIChartType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBoxReferenceTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBoxTimeSeriesKind = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIoCriteria = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SpaceBottomIo = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGExport = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILabelEXPORT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCILabelGRAPH = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITxtButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITxt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcilabelbw1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem12 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCILabelCDF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGExportTimeSeries = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCITxt1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem13 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCILabelTS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGReferenceBW = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIReferenceBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITop = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGParameters = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIColorIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColorCaNI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColorEsNoIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColorCI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColorNoIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIParameter = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICaNI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEsNoIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINoIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGChooseLink = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCITop1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIReferenceBW1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem16 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGResolution = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIResolution = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ExportRefBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BOXReferenceTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarkerPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IoColorPick.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResolutionBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResolutionExport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaNIColorPick.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EsNoIoColorPick.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIColorPick.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoIoColorPick.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BOXTimeSeriesKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayReferenceBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMarkerPnl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGPlotRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChartType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGChartType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChartType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBoxReferenceTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBoxTimeSeriesKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIoCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpaceBottomIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabelEXPORT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabelGRAPH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITxtButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcilabelbw1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabelCDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGExportTimeSeries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITxt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabelTS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGReferenceBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIReferenceBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGParameters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColorIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColorCaNI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColorEsNoIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColorCI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColorNoIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICaNI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEsNoIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINoIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGChooseLink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITop1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIReferenceBW1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGResolution, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIResolution, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.SetIoCriterionBtn)
        Me.LayoutControl1.Controls.Add(Me.ExportRefBW)
        Me.LayoutControl1.Controls.Add(Me.BOXReferenceTime)
        Me.LayoutControl1.Controls.Add(Me.LabelUnderChart)
        Me.LayoutControl1.Controls.Add(Me.MarkerPanel)
        Me.LayoutControl1.Controls.Add(Me.LabelControl9)
        Me.LayoutControl1.Controls.Add(Me.LabelControl8)
        Me.LayoutControl1.Controls.Add(Me.LabelControl5)
        Me.LayoutControl1.Controls.Add(Me.LabelControl4)
        Me.LayoutControl1.Controls.Add(Me.IoColorPick)
        Me.LayoutControl1.Controls.Add(Me.ResolutionBox)
        Me.LayoutControl1.Controls.Add(Me.Chart)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.PrintButton)
        Me.LayoutControl1.Controls.Add(Me.ImageButton)
        Me.LayoutControl1.Controls.Add(Me.ReferenceBWlabel)
        Me.LayoutControl1.Controls.Add(Me.CDFButton)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.ResolutionExport)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.CaNIColorPick)
        Me.LayoutControl1.Controls.Add(Me.EsNoIoColorPick)
        Me.LayoutControl1.Controls.Add(Me.CIColorPick)
        Me.LayoutControl1.Controls.Add(Me.NoIoColorPick)
        Me.LayoutControl1.Controls.Add(Me.ExportTS)
        Me.LayoutControl1.Controls.Add(Me.LabelControl6)
        Me.LayoutControl1.Controls.Add(Me.LabelControl7)
        Me.LayoutControl1.Controls.Add(Me.Values)
        Me.LayoutControl1.Controls.Add(Me.CDF)
        Me.LayoutControl1.Controls.Add(Me.Histogram)
        Me.LayoutControl1.Controls.Add(Me.AbsoluteBtn)
        Me.LayoutControl1.Controls.Add(Me.MarginBtn)
        Me.LayoutControl1.Controls.Add(Me.CaNIBtn)
        Me.LayoutControl1.Controls.Add(Me.EsNoIoBtn)
        Me.LayoutControl1.Controls.Add(Me.CIBtn)
        Me.LayoutControl1.Controls.Add(Me.NoIoBtn)
        Me.LayoutControl1.Controls.Add(Me.IoBtn)
        Me.LayoutControl1.Controls.Add(Me.X1)
        Me.LayoutControl1.Controls.Add(Me.X2)
        Me.LayoutControl1.Controls.Add(Me.AutoRangeBtn)
        Me.LayoutControl1.Controls.Add(Me.Y2)
        Me.LayoutControl1.Controls.Add(Me.Y1)
        Me.LayoutControl1.Controls.Add(Me.BOXTimeSeriesKind)
        Me.LayoutControl1.Controls.Add(Me.TXTButton)
        Me.LayoutControl1.Controls.Add(Me.DisplayReferenceBW)
        Me.LayoutControl1.Controls.Add(Me.LabelControl10)
        Me.LayoutControl1.Controls.Add(Me.ChooseLink)
        Me.LayoutControl1.Controls.Add(Me.LabelControl11)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'SetIoCriterionBtn
        '
        Me.SetIoCriterionBtn.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SetIoCriterionBtn.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.SetIoCriterionBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SetIoCriterionBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.SetIoCriterionBtn.Appearance.Options.UseBackColor = True
        Me.SetIoCriterionBtn.Appearance.Options.UseBorderColor = True
        Me.SetIoCriterionBtn.Appearance.Options.UseFont = True
        Me.SetIoCriterionBtn.Appearance.Options.UseForeColor = True
        Me.SetIoCriterionBtn.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.SetIoCriterionBtn.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.SetIoCriterionBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SetIoCriterionBtn.AppearanceHovered.Options.UseBackColor = True
        Me.SetIoCriterionBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.SetIoCriterionBtn.AppearanceHovered.Options.UseForeColor = True
        Me.SetIoCriterionBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SetIoCriterionBtn.Location = New System.Drawing.Point(147, 521)
        Me.SetIoCriterionBtn.MinimumSize = New System.Drawing.Size(0, 22)
        Me.SetIoCriterionBtn.Name = "SetIoCriterionBtn"
        Me.SetIoCriterionBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.SetIoCriterionBtn.Size = New System.Drawing.Size(313, 22)
        Me.SetIoCriterionBtn.StyleController = Me.LayoutControl1
        Me.SetIoCriterionBtn.TabIndex = 54
        Me.SetIoCriterionBtn.Text = "SET Io CRITERIA MARKERS"
        '
        'ExportRefBW
        '
        Me.ExportRefBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExportRefBW.EditValue = "1 kHz"
        Me.ExportRefBW.Location = New System.Drawing.Point(957, 271)
        Me.ExportRefBW.Name = "ExportRefBW"
        Me.ExportRefBW.Properties.AllowFocused = False
        Me.ExportRefBW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ExportRefBW.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ExportRefBW.Properties.Appearance.Options.UseBackColor = True
        Me.ExportRefBW.Properties.Appearance.Options.UseBorderColor = True
        Me.ExportRefBW.Properties.Appearance.Options.UseTextOptions = True
        Me.ExportRefBW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ExportRefBW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.ExportRefBW.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ExportRefBW.Properties.DropDownRows = 6
        Me.ExportRefBW.Properties.Items.AddRange(New Object() {"1 Hz", "1 kHz", "1 MHz", "10 MHz", "100 MHz"})
        Me.ExportRefBW.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ExportRefBW.Size = New System.Drawing.Size(102, 20)
        Me.ExportRefBW.StyleController = Me.LayoutControl1
        Me.ExportRefBW.TabIndex = 52
        '
        'BOXReferenceTime
        '
        Me.BOXReferenceTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BOXReferenceTime.EditValue = "wrt Simulation Time"
        Me.BOXReferenceTime.Location = New System.Drawing.Point(253, 491)
        Me.BOXReferenceTime.MaximumSize = New System.Drawing.Size(204, 25)
        Me.BOXReferenceTime.MinimumSize = New System.Drawing.Size(204, 25)
        Me.BOXReferenceTime.Name = "BOXReferenceTime"
        Me.BOXReferenceTime.Properties.AllowFocused = False
        Me.BOXReferenceTime.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.BOXReferenceTime.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.BOXReferenceTime.Properties.Appearance.Options.UseBackColor = True
        Me.BOXReferenceTime.Properties.Appearance.Options.UseBorderColor = True
        Me.BOXReferenceTime.Properties.Appearance.Options.UseTextOptions = True
        Me.BOXReferenceTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BOXReferenceTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject5.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject5.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.Options.UseBackColor = True
        SerializableAppearanceObject5.Options.UseBorderColor = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        Me.BOXReferenceTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.BOXReferenceTime.Properties.DropDownRows = 3
        Me.BOXReferenceTime.Properties.Items.AddRange(New Object() {"wrt Simulation Time", "wrt Contact Time", "Absolute Values"})
        Me.BOXReferenceTime.Properties.ShowPopupShadow = False
        Me.BOXReferenceTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.BOXReferenceTime.Size = New System.Drawing.Size(204, 25)
        Me.BOXReferenceTime.StyleController = Me.LayoutControl1
        Me.BOXReferenceTime.TabIndex = 51
        '
        'LabelUnderChart
        '
        Me.LabelUnderChart.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelUnderChart.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.LabelUnderChart.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelUnderChart.Appearance.Options.UseBackColor = True
        Me.LabelUnderChart.Appearance.Options.UseFont = True
        Me.LabelUnderChart.Appearance.Options.UseForeColor = True
        Me.LabelUnderChart.Appearance.Options.UseTextOptions = True
        Me.LabelUnderChart.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelUnderChart.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelUnderChart.Location = New System.Drawing.Point(141, 404)
        Me.LabelUnderChart.MaximumSize = New System.Drawing.Size(90, 14)
        Me.LabelUnderChart.MinimumSize = New System.Drawing.Size(784, 14)
        Me.LabelUnderChart.Name = "LabelUnderChart"
        Me.LabelUnderChart.Size = New System.Drawing.Size(784, 14)
        Me.LabelUnderChart.StyleController = Me.LayoutControl1
        Me.LabelUnderChart.TabIndex = 50
        Me.LabelUnderChart.Text = "LabelControl10"
        '
        'MarkerPanel
        '
        Me.MarkerPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.MarkerPanel.Appearance.Options.UseBackColor = True
        Me.MarkerPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MarkerPanel.Location = New System.Drawing.Point(472, 420)
        Me.MarkerPanel.MaximumSize = New System.Drawing.Size(438, 120)
        Me.MarkerPanel.MinimumSize = New System.Drawing.Size(438, 120)
        Me.MarkerPanel.Name = "MarkerPanel"
        Me.MarkerPanel.Size = New System.Drawing.Size(438, 120)
        Me.MarkerPanel.TabIndex = 49
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.Location = New System.Drawing.Point(148, 423)
        Me.LabelControl9.MaximumSize = New System.Drawing.Size(84, 18)
        Me.LabelControl9.MinimumSize = New System.Drawing.Size(312, 18)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(312, 18)
        Me.LabelControl9.StyleController = Me.LayoutControl1
        Me.LabelControl9.TabIndex = 48
        Me.LabelControl9.Text = "CHART TYPE"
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
        Me.LabelControl8.Location = New System.Drawing.Point(3, 61)
        Me.LabelControl8.MaximumSize = New System.Drawing.Size(130, 18)
        Me.LabelControl8.MinimumSize = New System.Drawing.Size(134, 18)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(134, 18)
        Me.LabelControl8.StyleController = Me.LayoutControl1
        Me.LabelControl8.TabIndex = 47
        Me.LabelControl8.Text = "INTERFERENCE METRIC"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.Location = New System.Drawing.Point(957, 49)
        Me.LabelControl5.MaximumSize = New System.Drawing.Size(102, 0)
        Me.LabelControl5.MinimumSize = New System.Drawing.Size(102, 15)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(102, 15)
        Me.LabelControl5.StyleController = Me.LayoutControl1
        Me.LabelControl5.TabIndex = 46
        Me.LabelControl5.Text = "GRAPH"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.Location = New System.Drawing.Point(955, 3)
        Me.LabelControl4.MaximumSize = New System.Drawing.Size(86, 18)
        Me.LabelControl4.MinimumSize = New System.Drawing.Size(106, 18)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(106, 18)
        Me.LabelControl4.StyleController = Me.LayoutControl1
        Me.LabelControl4.TabIndex = 45
        Me.LabelControl4.Text = "EXPORT"
        '
        'IoColorPick
        '
        Me.IoColorPick.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IoColorPick.EditValue = System.Drawing.Color.Empty
        Me.IoColorPick.Location = New System.Drawing.Point(85, 85)
        Me.IoColorPick.MaximumSize = New System.Drawing.Size(50, 26)
        Me.IoColorPick.MinimumSize = New System.Drawing.Size(40, 26)
        Me.IoColorPick.Name = "IoColorPick"
        Me.IoColorPick.Properties.AllowFocused = False
        Me.IoColorPick.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoColorPick.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.IoColorPick.Properties.Appearance.Options.UseBorderColor = True
        Me.IoColorPick.Properties.Appearance.Options.UseForeColor = True
        Me.IoColorPick.Properties.AppearanceDropDown.BorderColor = System.Drawing.Color.SlateGray
        Me.IoColorPick.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.SlateGray
        Me.IoColorPick.Properties.AppearanceDropDown.Options.UseBorderColor = True
        Me.IoColorPick.Properties.AppearanceDropDown.Options.UseForeColor = True
        Me.IoColorPick.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.IoColorPick.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject9.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject9.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject9.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject9.Options.UseBackColor = True
        SerializableAppearanceObject9.Options.UseBorderColor = True
        SerializableAppearanceObject9.Options.UseForeColor = True
        Me.IoColorPick.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.IoColorPick.Size = New System.Drawing.Size(50, 26)
        Me.IoColorPick.StyleController = Me.LayoutControl1
        Me.IoColorPick.TabIndex = 44
        '
        'ResolutionBox
        '
        Me.ResolutionBox.Location = New System.Drawing.Point(5, 378)
        Me.ResolutionBox.MaximumSize = New System.Drawing.Size(118, 0)
        Me.ResolutionBox.MinimumSize = New System.Drawing.Size(130, 0)
        Me.ResolutionBox.Name = "ResolutionBox"
        Me.ResolutionBox.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ResolutionBox.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ResolutionBox.Properties.Appearance.Options.UseBackColor = True
        Me.ResolutionBox.Properties.Appearance.Options.UseBorderColor = True
        Me.ResolutionBox.Properties.Appearance.Options.UseTextOptions = True
        Me.ResolutionBox.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ResolutionBox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ResolutionBox.Size = New System.Drawing.Size(130, 20)
        Me.ResolutionBox.StyleController = Me.LayoutControl1
        Me.ResolutionBox.TabIndex = 15
        '
        'Chart
        '
        Me.Chart.BorderOptions.Color = System.Drawing.Color.SlateGray
        Me.Chart.Legend.Name = "Default Legend"
        Me.Chart.Location = New System.Drawing.Point(146, 2)
        Me.Chart.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.Chart.MaximumSize = New System.Drawing.Size(800, 400)
        Me.Chart.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Chart.Name = "Chart"
        Me.Chart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.Chart.Size = New System.Drawing.Size(800, 400)
        Me.Chart.TabIndex = 14
        ChartTitle1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Chart.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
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
        Me.LabelControl1.Location = New System.Drawing.Point(3, 354)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(130, 18)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(134, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(134, 18)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "RESOLUTION"
        '
        'PrintButton
        '
        Me.PrintButton.AllowFocus = False
        Me.PrintButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.PrintButton.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.PrintButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.PrintButton.Appearance.Options.UseBackColor = True
        Me.PrintButton.Appearance.Options.UseBorderColor = True
        Me.PrintButton.Appearance.Options.UseFont = True
        Me.PrintButton.Appearance.Options.UseForeColor = True
        Me.PrintButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.PrintButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.PrintButton.AppearanceHovered.Options.UseBackColor = True
        Me.PrintButton.AppearanceHovered.Options.UseForeColor = True
        Me.PrintButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PrintButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.PrintButton.ImageOptions.Image = CType(resources.GetObject("PrintButton.ImageOptions.Image"), System.Drawing.Image)
        Me.PrintButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.PrintButton.Location = New System.Drawing.Point(957, 68)
        Me.PrintButton.MaximumSize = New System.Drawing.Size(26, 26)
        Me.PrintButton.MinimumSize = New System.Drawing.Size(32, 32)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(32, 32)
        Me.PrintButton.StyleController = Me.LayoutControl1
        Me.PrintButton.TabIndex = 12
        Me.PrintButton.ToolTip = "Click it to print the chart"
        '
        'ImageButton
        '
        Me.ImageButton.AllowFocus = False
        Me.ImageButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ImageButton.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.ImageButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.ImageButton.Appearance.Options.UseBackColor = True
        Me.ImageButton.Appearance.Options.UseBorderColor = True
        Me.ImageButton.Appearance.Options.UseFont = True
        Me.ImageButton.Appearance.Options.UseForeColor = True
        Me.ImageButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ImageButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ImageButton.AppearanceHovered.Options.UseBackColor = True
        Me.ImageButton.AppearanceHovered.Options.UseForeColor = True
        Me.ImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ImageButton.ImageOptions.Image = CType(resources.GetObject("ImageButton.ImageOptions.Image"), System.Drawing.Image)
        Me.ImageButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.ImageButton.Location = New System.Drawing.Point(992, 68)
        Me.ImageButton.MaximumSize = New System.Drawing.Size(26, 26)
        Me.ImageButton.MinimumSize = New System.Drawing.Size(32, 32)
        Me.ImageButton.Name = "ImageButton"
        Me.ImageButton.Size = New System.Drawing.Size(32, 32)
        Me.ImageButton.StyleController = Me.LayoutControl1
        Me.ImageButton.TabIndex = 12
        Me.ImageButton.ToolTip = "CLick it to export the chart in a .png file"
        '
        'ReferenceBWlabel
        '
        Me.ReferenceBWlabel.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ReferenceBWlabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
