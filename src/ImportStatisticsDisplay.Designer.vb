Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout

Partial Class ImportStatisticsDisplay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportStatisticsDisplay))
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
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
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.WarningLabel = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.CONTACTvsSIMULATION = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.CardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Chart = New DevExpress.XtraCharts.ChartControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Print = New DevExpress.XtraEditors.SimpleButton()
        Me.Image = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorChoice = New DevExpress.XtraEditors.ColorPickEdit()
        Me.MarkerPanel = New DevExpress.XtraEditors.PanelControl()
        Me.CaNICrit = New DevExpress.XtraEditors.TextEdit()
        Me.CICrit = New DevExpress.XtraEditors.TextEdit()
        Me.EsNoIoCrit = New DevExpress.XtraEditors.TextEdit()
        Me.IoCrit = New DevExpress.XtraEditors.TextEdit()
        Me.NoIoCrit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.FileNameExport = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.RemoveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.AddButton = New DevExpress.XtraEditors.SimpleButton()
        Me.REFERENCEbw = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.CaNIBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.EsNoIoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.CIBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NoIoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.IoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.X1 = New DevExpress.XtraEditors.TextEdit()
        Me.Y2 = New DevExpress.XtraEditors.TextEdit()
        Me.Y1 = New DevExpress.XtraEditors.TextEdit()
        Me.X2 = New DevExpress.XtraEditors.TextEdit()
        Me.AutoRangeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.RemoveAllbutton = New DevExpress.XtraEditors.SimpleButton()
        Me.MoveUPButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ChoiceLyneStyle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LegendInsideBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NOLegendBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LegendOutsideBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.QuickImage = New DevExpress.XtraEditors.SimpleButton()
        Me.ImportIoCritBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.ScaleFactorBox = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAddButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRemoveButton1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRemoveButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRemoveButton2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIChart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMarkerPnl = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGCriterion = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIIocrit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINoIoCrit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICICrit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEsNoIoCrit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICaNICrit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGParameters = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICaNI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEsNoIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINoIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIColor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCII2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIScaling = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGPlotrange = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIX1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIX2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGExport = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCII1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIImage4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CONTACTvsSIMULATION.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorChoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarkerPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaNICrit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CICrit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EsNoIoCrit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IoCrit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoIoCrit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileNameExport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REFERENCEbw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChoiceLyneStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScaleFactorBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAddButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRemoveButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRemoveButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRemoveButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMarkerPnl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGCriterion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIocrit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINoIoCrit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICICrit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEsNoIoCrit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICaNICrit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGParameters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICaNI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEsNoIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINoIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIScaling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGPlotrange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.WarningLabel)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Controls.Add(Me.CONTACTvsSIMULATION)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.Chart)
        Me.LayoutControl1.Controls.Add(Me.LabelControl8)
        Me.LayoutControl1.Controls.Add(Me.Print)
        Me.LayoutControl1.Controls.Add(Me.Image)
        Me.LayoutControl1.Controls.Add(Me.LabelControl7)
        Me.LayoutControl1.Controls.Add(Me.ColorChoice)
        Me.LayoutControl1.Controls.Add(Me.MarkerPanel)
        Me.LayoutControl1.Controls.Add(Me.CaNICrit)
        Me.LayoutControl1.Controls.Add(Me.CICrit)
        Me.LayoutControl1.Controls.Add(Me.EsNoIoCrit)
        Me.LayoutControl1.Controls.Add(Me.IoCrit)
        Me.LayoutControl1.Controls.Add(Me.NoIoCrit)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.FileNameExport)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.RemoveButton)
        Me.LayoutControl1.Controls.Add(Me.AddButton)
        Me.LayoutControl1.Controls.Add(Me.REFERENCEbw)
        Me.LayoutControl1.Controls.Add(Me.SimName)
        Me.LayoutControl1.Controls.Add(Me.LabelControl5)
        Me.LayoutControl1.Controls.Add(Me.CaNIBtn)
        Me.LayoutControl1.Controls.Add(Me.EsNoIoBtn)
        Me.LayoutControl1.Controls.Add(Me.CIBtn)
        Me.LayoutControl1.Controls.Add(Me.NoIoBtn)
        Me.LayoutControl1.Controls.Add(Me.IoBtn)
        Me.LayoutControl1.Controls.Add(Me.X1)
        Me.LayoutControl1.Controls.Add(Me.Y2)
        Me.LayoutControl1.Controls.Add(Me.Y1)
        Me.LayoutControl1.Controls.Add(Me.X2)
        Me.LayoutControl1.Controls.Add(Me.AutoRangeBtn)
        Me.LayoutControl1.Controls.Add(Me.RemoveAllbutton)
        Me.LayoutControl1.Controls.Add(Me.MoveUPButton)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.ChoiceLyneStyle)
        Me.LayoutControl1.Controls.Add(Me.LegendInsideBtn)
        Me.LayoutControl1.Controls.Add(Me.NOLegendBtn)
        Me.LayoutControl1.Controls.Add(Me.LegendOutsideBtn)
        Me.LayoutControl1.Controls.Add(Me.QuickImage)
        Me.LayoutControl1.Controls.Add(Me.ImportIoCritBtn)
        Me.LayoutControl1.Controls.Add(Me.ScaleFactorBox)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(996, 590)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'WarningLabel
        '
        Me.WarningLabel.Appearance.ForeColor = System.Drawing.Color.White
        Me.WarningLabel.Appearance.Options.UseForeColor = True
        Me.WarningLabel.Appearance.Options.UseTextOptions = True
        Me.WarningLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.WarningLabel.Location = New System.Drawing.Point(445, 519)
        Me.WarningLabel.MaximumSize = New System.Drawing.Size(434, 46)
        Me.WarningLabel.MinimumSize = New System.Drawing.Size(436, 69)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Size = New System.Drawing.Size(436, 69)
        Me.WarningLabel.StyleController = Me.LayoutControl1
        Me.WarningLabel.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowFocus = False
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseBorderColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.SimpleButton1.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.SimpleButton1.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton1.AppearanceHovered.Options.UseBorderColor = True
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton1.Location = New System.Drawing.Point(284, 476)
        Me.SimpleButton1.MaximumSize = New System.Drawing.Size(73, 20)
        Me.SimpleButton1.MinimumSize = New System.Drawing.Size(74, 36)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.SimpleButton1.Size = New System.Drawing.Size(74, 36)
        Me.SimpleButton1.StyleController = Me.LayoutControl1
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "OPEN" & vbCrLf & "SIM FILE"
        '
        'CONTACTvsSIMULATION
        '
        Me.CONTACTvsSIMULATION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CONTACTvsSIMULATION.Location = New System.Drawing.Point(620, 25)
        Me.CONTACTvsSIMULATION.MaximumSize = New System.Drawing.Size(106, 22)
        Me.CONTACTvsSIMULATION.MinimumSize = New System.Drawing.Size(126, 22)
        Me.CONTACTvsSIMULATION.Name = "CONTACTvsSIMULATION"
        Me.CONTACTvsSIMULATION.Properties.AllowFocused = False
        Me.CONTACTvsSIMULATION.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CONTACTvsSIMULATION.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CONTACTvsSIMULATION.Properties.Appearance.Options.UseBackColor = True
        Me.CONTACTvsSIMULATION.Properties.Appearance.Options.UseBorderColor = True
        Me.CONTACTvsSIMULATION.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.CONTACTvsSIMULATION.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.CONTACTvsSIMULATION.Properties.Items.AddRange(New Object() {"wrt CONTACT TIME", "wrt SIMULATION TIME"})
        Me.CONTACTvsSIMULATION.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CONTACTvsSIMULATION.Size = New System.Drawing.Size(126, 22)
        Me.CONTACTvsSIMULATION.StyleController = Me.LayoutControl1
        Me.CONTACTvsSIMULATION.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl1.Location = New System.Drawing.Point(5, 27)
        Me.GridControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.CardView1
        Me.GridControl1.MaximumSize = New System.Drawing.Size(166, 0)
        Me.GridControl1.MinimumSize = New System.Drawing.Size(180, 385)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(180, 440)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CardView1})
        '
        'CardView1
        '
        Me.CardView1.ActiveFilterEnabled = False
        Me.CardView1.Appearance.Card.BackColor = System.Drawing.Color.White
        Me.CardView1.Appearance.Card.BorderColor = System.Drawing.Color.Black
        Me.CardView1.Appearance.Card.Options.UseBackColor = True
        Me.CardView1.Appearance.Card.Options.UseBorderColor = True
        Me.CardView1.Appearance.CardCaption.BackColor = System.Drawing.Color.White
        Me.CardView1.Appearance.CardCaption.BorderColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.CardCaption.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.CardView1.Appearance.CardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.CardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.CardCaption.Options.UseFont = True
        Me.CardView1.Appearance.CardCaption.Options.UseTextOptions = True
        Me.CardView1.Appearance.CardCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CardView1.Appearance.FieldCaption.BackColor = System.Drawing.Color.White
        Me.CardView1.Appearance.FieldCaption.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.CardView1.Appearance.FieldCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.FieldCaption.Options.UseFont = True
        Me.CardView1.Appearance.FieldValue.BackColor = System.Drawing.Color.White
        Me.CardView1.Appearance.FieldValue.Options.UseBackColor = True
        Me.CardView1.Appearance.FieldValue.Options.UseTextOptions = True
        Me.CardView1.Appearance.FieldValue.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CardView1.Appearance.FocusedCardCaption.BackColor = System.Drawing.Color.White
        Me.CardView1.Appearance.FocusedCardCaption.BorderColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.FocusedCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardView1.Appearance.FocusedCardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.FocusedCardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.FocusedCardCaption.Options.UseForeColor = True
        Me.CardView1.Appearance.HideSelectionCardCaption.BackColor = System.Drawing.Color.SteelBlue
        Me.CardView1.Appearance.HideSelectionCardCaption.BorderColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.HideSelectionCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardView1.Appearance.HideSelectionCardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.HideSelectionCardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.HideSelectionCardCaption.Options.UseForeColor = True
        Me.CardView1.Appearance.SelectedCardCaption.BackColor = System.Drawing.Color.White
        Me.CardView1.Appearance.SelectedCardCaption.BorderColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.SelectedCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardView1.Appearance.SelectedCardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.SelectedCardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.SelectedCardCaption.Options.UseForeColor = True
        Me.CardView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CardView1.CardCaptionFormat = "{0} | {3} "
        Me.CardView1.CardInterval = 4
        Me.CardView1.CardScrollButtonBorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CardView1.CardWidth = 170
        Me.CardView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.CardView1.GridControl = Me.GridControl1
        Me.CardView1.MaximumCardColumns = 1
        Me.CardView1.Name = "CardView1"
        Me.CardView1.OptionsBehavior.Editable = False
        Me.CardView1.OptionsBehavior.FieldAutoHeight = True
        Me.CardView1.OptionsBehavior.Sizeable = False
        Me.CardView1.OptionsFilter.AllowColumnMRUFilterList = False
        Me.CardView1.OptionsFilter.AllowFilterEditor = False
        Me.CardView1.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.CardView1.OptionsFilter.AllowMRUFilterList = False
        Me.CardView1.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.CardView1.OptionsFind.AllowFindPanel = False
        Me.CardView1.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.CardView1.OptionsView.ShowCardExpandButton = False
        Me.CardView1.OptionsView.ShowEmptyFields = False
        Me.CardView1.OptionsView.ShowFieldCaptions = False
        Me.CardView1.OptionsView.ShowHorzScrollBar = False
        Me.CardView1.OptionsView.ShowLines = False
        Me.CardView1.OptionsView.ShowQuickCustomizeButton = False
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.GridColumn1.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 50
        '
        'GridColumn2
        '
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowMove = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Points"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsColumn.AllowMove = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 50
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Pars"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsColumn.AllowMove = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 50
        '
        'Chart
        '
        Me.Chart.BorderOptions.Color = System.Drawing.Color.SlateGray
        Me.Chart.IndicatorsPaletteName = "Mixed"
        Me.Chart.Legend.Name = "Default Legend"
        Me.Chart.Location = New System.Drawing.Point(197, 52)
        Me.Chart.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.Chart.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Chart.MaximumSize = New System.Drawing.Size(680, 340)
        Me.Chart.MinimumSize = New System.Drawing.Size(682, 345)
        Me.Chart.Name = "Chart"
        Me.Chart.Padding.Bottom = 2
        Me.Chart.Padding.Left = 2
        Me.Chart.Padding.Right = 2
        Me.Chart.Padding.Top = 2
        Me.Chart.PaletteName = "Mixed"
        Me.Chart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.Chart.Size = New System.Drawing.Size(682, 345)
        Me.Chart.SmallChartText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Chart.SmallChartText.Text = resources.GetString("Chart.SmallChartText.Text")
        Me.Chart.TabIndex = 4
        ChartTitle1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Chart.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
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
        Me.LabelControl8.Location = New System.Drawing.Point(198, 3)
        Me.LabelControl8.MaximumSize = New System.Drawing.Size(680, 18)
        Me.LabelControl8.MinimumSize = New System.Drawing.Size(680, 18)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(680, 18)
        Me.LabelControl8.StyleController = Me.LayoutControl1
        Me.LabelControl8.TabIndex = 1
        Me.LabelControl8.Text = "PARAMETER TO SHOW"
        '
        'Print
        '
        Me.Print.AllowFocus = False
        Me.Print.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Print.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Print.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.Appearance.ForeColor = System.Drawing.Color.White
        Me.Print.Appearance.Options.UseBackColor = True
        Me.Print.Appearance.Options.UseBorderColor = True
        Me.Print.Appearance.Options.UseFont = True
        Me.Print.Appearance.Options.UseForeColor = True
        Me.Print.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Print.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Print.AppearanceHovered.Options.UseBackColor = True
        Me.Print.AppearanceHovered.Options.UseBorderColor = True
        Me.Print.AppearanceHovered.Options.UseForeColor = True
        Me.Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print.ImageOptions.Image = CType(resources.GetObject("Print.ImageOptions.Image"), System.Drawing.Image)
        Me.Print.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Print.Location = New System.Drawing.Point(891, 346)
        Me.Print.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print.MinimumSize = New System.Drawing.Size(48, 48)
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(48, 48)
        Me.Print.StyleController = Me.LayoutControl1
        Me.Print.TabIndex = 1
        Me.Print.ToolTip = "Print the chart"
        '
        'Image
        '
        Me.Image.AllowFocus = False
        Me.Image.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Image.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Image.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Image.Appearance.ForeColor = System.Drawing.Color.White
        Me.Image.Appearance.Options.UseBackColor = True
        Me.Image.Appearance.Options.UseBorderColor = True
        Me.Image.Appearance.Options.UseFont = True
        Me.Image.Appearance.Options.UseForeColor = True
        Me.Image.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Image.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Image.AppearanceHovered.Options.UseBackColor = True
        Me.Image.AppearanceHovered.Options.UseBorderColor = True
        Me.Image.AppearanceHovered.Options.UseForeColor = True
        Me.Image.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Image.ImageOptions.Image = CType(resources.GetObject("Image.ImageOptions.Image"), System.Drawing.Image)
        Me.Image.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Image.Location = New System.Drawing.Point(943, 346)
        Me.Image.MinimumSize = New System.Drawing.Size(48, 48)
        Me.Image.Name = "Image"
        Me.Image.Size = New System.Drawing.Size(48, 48)
        Me.Image.StyleController = Me.LayoutControl1
        Me.Image.TabIndex = 1
        Me.Image.ToolTip = "Export the chart as a .png file"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl7.MaximumSize = New System.Drawing.Size(968, 18)
        Me.LabelControl7.MinimumSize = New System.Drawing.Size(184, 18)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(184, 18)
        Me.LabelControl7.StyleController = Me.LayoutControl1
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "LOAD RESULTS"
        '
        'ColorChoice
        '
        Me.ColorChoice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorChoice.EditValue = System.Drawing.Color.Empty
        Me.ColorChoice.Location = New System.Drawing.Point(200, 422)
        Me.ColorChoice.MaximumSize = New System.Drawing.Size(100, 26)
        Me.ColorChoice.MinimumSize = New System.Drawing.Size(132, 26)
        Me.ColorChoice.Name = "ColorChoice"
        Me.ColorChoice.Properties.AllowFocused = False
        Me.ColorChoice.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ColorChoice.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ColorChoice.Properties.Appearance.Options.UseBackColor = True
        Me.ColorChoice.Properties.Appearance.Options.UseBorderColor = True
        Me.ColorChoice.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorChoice.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject5.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject5.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.Options.UseBackColor = True
        SerializableAppearanceObject5.Options.UseBorderColor = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        Me.ColorChoice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.ColorChoice.Size = New System.Drawing.Size(132, 26)
        Me.ColorChoice.StyleController = Me.LayoutControl1
        Me.ColorChoice.TabIndex = 11
        '
        'MarkerPanel
        '
        Me.MarkerPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.MarkerPanel.Appearance.Options.UseBackColor = True
        Me.MarkerPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MarkerPanel.Location = New System.Drawing.Point(443, 397)
        Me.MarkerPanel.MaximumSize = New System.Drawing.Size(438, 120)
        Me.MarkerPanel.MinimumSize = New System.Drawing.Size(438, 120)
        Me.MarkerPanel.Name = "MarkerPanel"
        Me.MarkerPanel.Size = New System.Drawing.Size(438, 120)
        Me.MarkerPanel.TabIndex = 1
        '
        'CaNICrit
        '
        Me.CaNICrit.EditValue = 17.0!
        Me.CaNICrit.Enabled = False
        Me.CaNICrit.Location = New System.Drawing.Point(891, 244)
        Me.CaNICrit.MaximumSize = New System.Drawing.Size(86, 0)
        Me.CaNICrit.MinimumSize = New System.Drawing.Size(100, 0)
        Me.CaNICrit.Name = "CaNICrit"
        Me.CaNICrit.Properties.AllowFocused = False
        Me.CaNICrit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CaNICrit.Properties.Appearance.BorderColor = System.Drawing.Color.DimGray
        Me.CaNICrit.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.CaNICrit.Properties.Appearance.Options.UseBackColor = True
        Me.CaNICrit.Properties.Appearance.Options.UseBorderColor = True
        Me.CaNICrit.Properties.Appearance.Options.UseForeColor = True
        Me.CaNICrit.Properties.Appearance.Options.UseTextOptions = True
        Me.CaNICrit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CaNICrit.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.CaNICrit.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.CaNICrit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CaNICrit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.CaNICrit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CaNICrit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.CaNICrit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CaNICrit.Properties.ReadOnly = True
        Me.CaNICrit.Size = New System.Drawing.Size(100, 20)
        Me.CaNICrit.StyleController = Me.LayoutControl1
        Me.CaNICrit.TabIndex = 9
        '
        'CICrit
        '
        Me.CICrit.EditValue = 18.1!
        Me.CICrit.Enabled = False
        Me.CICrit.Location = New System.Drawing.Point(891, 166)
        Me.CICrit.MaximumSize = New System.Drawing.Size(86, 0)
        Me.CICrit.MinimumSize = New System.Drawing.Size(100, 0)
        Me.CICrit.Name = "CICrit"
        Me.CICrit.Properties.AllowFocused = False
        Me.CICrit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CICrit.Properties.Appearance.BorderColor = System.Drawing.Color.DimGray
        Me.CICrit.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.CICrit.Properties.Appearance.Options.UseBackColor = True
        Me.CICrit.Properties.Appearance.Options.UseBorderColor = True
        Me.CICrit.Properties.Appearance.Options.UseForeColor = True
        Me.CICrit.Properties.Appearance.Options.UseTextOptions = True
        Me.CICrit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CICrit.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.CICrit.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.CICrit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CICrit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.CICrit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CICrit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.CICrit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CICrit.Properties.ReadOnly = True
        Me.CICrit.Size = New System.Drawing.Size(100, 20)
        Me.CICrit.StyleController = Me.LayoutControl1
        Me.CICrit.TabIndex = 7
        '
        'EsNoIoCrit
        '
        Me.EsNoIoCrit.EditValue = 6.4!
        Me.EsNoIoCrit.Enabled = False
        Me.EsNoIoCrit.Location = New System.Drawing.Point(891, 205)
        Me.EsNoIoCrit.MaximumSize = New System.Drawing.Size(86, 0)
        Me.EsNoIoCrit.MinimumSize = New System.Drawing.Size(100, 0)
        Me.EsNoIoCrit.Name = "EsNoIoCrit"
        Me.EsNoIoCrit.Properties.AllowFocused = False
        Me.EsNoIoCrit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EsNoIoCrit.Properties.Appearance.BorderColor = System.Drawing.Color.DimGray
        Me.EsNoIoCrit.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.EsNoIoCrit.Properties.Appearance.Options.UseBackColor = True
        Me.EsNoIoCrit.Properties.Appearance.Options.UseBorderColor = True
        Me.EsNoIoCrit.Properties.Appearance.Options.UseForeColor = True
        Me.EsNoIoCrit.Properties.Appearance.Options.UseTextOptions = True
        Me.EsNoIoCrit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EsNoIoCrit.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.EsNoIoCrit.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.EsNoIoCrit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EsNoIoCrit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.EsNoIoCrit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EsNoIoCrit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.EsNoIoCrit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.EsNoIoCrit.Properties.ReadOnly = True
        Me.EsNoIoCrit.Size = New System.Drawing.Size(100, 20)
        Me.EsNoIoCrit.StyleController = Me.LayoutControl1
        Me.EsNoIoCrit.TabIndex = 8
        '
        'IoCrit
        '
        Me.IoCrit.EditValue = -190.0!
        Me.IoCrit.Enabled = False
        Me.IoCrit.Location = New System.Drawing.Point(891, 88)
        Me.IoCrit.MaximumSize = New System.Drawing.Size(86, 0)
        Me.IoCrit.MinimumSize = New System.Drawing.Size(100, 0)
        Me.IoCrit.Name = "IoCrit"
        Me.IoCrit.Properties.AllowFocused = False
        Me.IoCrit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IoCrit.Properties.Appearance.BorderColor = System.Drawing.Color.DimGray
        Me.IoCrit.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.IoCrit.Properties.Appearance.Options.UseBackColor = True
        Me.IoCrit.Properties.Appearance.Options.UseBorderColor = True
        Me.IoCrit.Properties.Appearance.Options.UseForeColor = True
        Me.IoCrit.Properties.Appearance.Options.UseTextOptions = True
        Me.IoCrit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IoCrit.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.IoCrit.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.IoCrit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IoCrit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.IoCrit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.IoCrit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.IoCrit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.IoCrit.Properties.ReadOnly = True
        Me.IoCrit.Size = New System.Drawing.Size(100, 20)
        Me.IoCrit.StyleController = Me.LayoutControl1
        Me.IoCrit.TabIndex = 5
        '
        'NoIoCrit
        '
        Me.NoIoCrit.EditValue = 11.4!
        Me.NoIoCrit.Enabled = False
        Me.NoIoCrit.Location = New System.Drawing.Point(891, 127)
        Me.NoIoCrit.MaximumSize = New System.Drawing.Size(86, 0)
        Me.NoIoCrit.MinimumSize = New System.Drawing.Size(100, 0)
        Me.NoIoCrit.Name = "NoIoCrit"
        Me.NoIoCrit.Properties.AllowFocused = False
        Me.NoIoCrit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NoIoCrit.Properties.Appearance.BorderColor = System.Drawing.Color.DimGray
        Me.NoIoCrit.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.NoIoCrit.Properties.Appearance.Options.UseBackColor = True
        Me.NoIoCrit.Properties.Appearance.Options.UseBorderColor = True
        Me.NoIoCrit.Properties.Appearance.Options.UseForeColor = True
        Me.NoIoCrit.Properties.Appearance.Options.UseTextOptions = True
        Me.NoIoCrit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NoIoCrit.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.NoIoCrit.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.NoIoCrit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NoIoCrit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.NoIoCrit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NoIoCrit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.NoIoCrit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.NoIoCrit.Properties.ReadOnly = True
        Me.NoIoCrit.Size = New System.Drawing.Size(100, 20)
        Me.NoIoCrit.StyleController = Me.LayoutControl1
        Me.NoIoCrit.TabIndex = 6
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
        Me.LabelControl1.Location = New System.Drawing.Point(889, 53)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(42, 18)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(104, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(104, 18)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "CRITERIA"
        '
        'FileNameExport
        '
        Me.FileNameExport.EditValue = "filename"
        Me.FileNameExport.Location = New System.Drawing.Point(913, 314)
        Me.FileNameExport.MaximumSize = New System.Drawing.Size(78, 24)
        Me.FileNameExport.MinimumSize = New System.Drawing.Size(78, 24)
        Me.FileNameExport.Name = "FileNameExport"
        Me.FileNameExport.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.FileNameExport.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.FileNameExport.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.FileNameExport.Properties.Appearance.Options.UseBackColor = True
        Me.FileNameExport.Properties.Appearance.Options.UseBorderColor = True
        Me.FileNameExport.Properties.Appearance.Options.UseForeColor = True
        Me.FileNameExport.Properties.Appearance.Options.UseTextOptions = True
        Me.FileNameExport.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.FileNameExport.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FileNameExport.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.FileNameExport.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.FileNameExport.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.FileNameExport.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.FileNameExport.Size = New System.Drawing.Size(78, 24)
        Me.FileNameExport.StyleController = Me.LayoutControl1
        Me.FileNameExport.TabIndex = 10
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
        Me.LabelControl2.Location = New System.Drawing.Point(889, 294)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(42, 18)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(104, 18)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(104, 18)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "EXPORT"
        '
        'RemoveButton
        '
        Me.RemoveButton.AllowFocus = False
        Me.RemoveButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.RemoveButton.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.RemoveButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RemoveButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.RemoveButton.Appearance.Options.UseBackColor = True
        Me.RemoveButton.Appearance.Options.UseBorderColor = True
        Me.RemoveButton.Appearance.Options.UseFont = True
        Me.RemoveButton.Appearance.Options.UseForeColor = True
        Me.RemoveButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(82, 0, 0)
        Me.RemoveButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(82, 0, 0)
        Me.RemoveButton.AppearanceHovered.Options.UseBackColor = True
        Me.RemoveButton.AppearanceHovered.Options.UseBorderColor = True
        Me.RemoveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RemoveButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.RemoveButton.ImageOptions.ImageUri.Uri = "Delete;Size32x32;GrayScaled"
        Me.RemoveButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.RemoveButton.Location = New System.Drawing.Point(66, 471)
        Me.RemoveButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RemoveButton.MaximumSize = New System.Drawing.Size(56, 56)
        Me.RemoveButton.MinimumSize = New System.Drawing.Size(59, 56)
        Me.RemoveButton.Name = "RemoveButton"
        Me.RemoveButton.Size = New System.Drawing.Size(59, 56)
        Me.RemoveButton.StyleController = Me.LayoutControl1
        Me.RemoveButton.TabIndex = 1
        Me.RemoveButton.Text = "REMOVE"
        '
        'AddButton
        '
        Me.AddButton.AllowFocus = False
        Me.AddButton.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.AddButton.Appearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.AddButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AddButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.AddButton.Appearance.Options.UseBackColor = True
        Me.AddButton.Appearance.Options.UseBorderColor = True
        Me.AddButton.Appearance.Options.UseFont = True
        Me.AddButton.Appearance.Options.UseForeColor = True
        Me.AddButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(0, 82, 0)
        Me.AddButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(0, 82, 0)
        Me.AddButton.AppearanceHovered.Options.UseBackColor = True
        Me.AddButton.AppearanceHovered.Options.UseBorderColor = True
        Me.AddButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AddButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.AddButton.ImageOptions.ImageUri.Uri = "Add;Size32x32;GrayScaled"
        Me.AddButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BottomLeft
        Me.AddButton.Location = New System.Drawing.Point(5, 471)
        Me.AddButton.Margin = New System.Windows.Forms.Padding(0)
        Me.AddButton.MaximumSize = New System.Drawing.Size(56, 56)
        Me.AddButton.MinimumSize = New System.Drawing.Size(59, 56)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(59, 56)
        Me.AddButton.StyleController = Me.LayoutControl1
        Me.AddButton.TabIndex = 1
        Me.AddButton.Text = "Add"
        '
        'REFERENCEbw
        '
        Me.REFERENCEbw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.REFERENCEbw.Location = New System.Drawing.Point(750, 25)
        Me.REFERENCEbw.MaximumSize = New System.Drawing.Size(106, 22)
        Me.REFERENCEbw.MinimumSize = New System.Drawing.Size(126, 22)
        Me.REFERENCEbw.Name = "REFERENCEbw"
        Me.REFERENCEbw.Properties.AllowFocused = False
        Me.REFERENCEbw.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.REFERENCEbw.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.REFERENCEbw.Properties.Appearance.Options.UseBackColor = True
        Me.REFERENCEbw.Properties.Appearance.Options.UseBorderColor = True
        Me.REFERENCEbw.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject9.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject9.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject9.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject9.Options.UseBackColor = True
        SerializableAppearanceObject9.Options.UseBorderColor = True
        SerializableAppearanceObject9.Options.UseForeColor = True
        Me.REFERENCEbw.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.REFERENCEbw.Properties.DropDownRows = 6
        Me.REFERENCEbw.Properties.Items.AddRange(New Object() {"Io Ref. BW 1 Hz", "Io Ref. BW 1 kHz", "Io Ref. BW 1 MHz", "Io Ref. BW 10 MHz", "Io Ref. BW 100 MHz"})
        Me.REFERENCEbw.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.REFERENCEbw.Size = New System.Drawing.Size(126, 22)
        Me.REFERENCEbw.StyleController = Me.LayoutControl1
        Me.REFERENCEbw.TabIndex = 3
        '
        'SimName
        '
        Me.SimName.EditValue = "filename"
        Me.SimName.Location = New System.Drawing.Point(200, 452)
        Me.SimName.MaximumSize = New System.Drawing.Size(234, 20)
        Me.SimName.MinimumSize = New System.Drawing.Size(236, 20)
        Me.SimName.Name = "SimName"
        Me.SimName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SimName.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SimName.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimName.Properties.Appearance.Options.UseBackColor = True
        Me.SimName.Properties.Appearance.Options.UseBorderColor = True
        Me.SimName.Properties.Appearance.Options.UseForeColor = True
        Me.SimName.Properties.Appearance.Options.UseTextOptions = True
        Me.SimName.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.SimName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SimName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SimName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimName.Size = New System.Drawing.Size(236, 20)
        Me.SimName.StyleController = Me.LayoutControl1
        Me.SimName.TabIndex = 13
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.Location = New System.Drawing.Point(198, 400)
        Me.LabelControl5.MaximumSize = New System.Drawing.Size(42, 18)
        Me.LabelControl5.MinimumSize = New System.Drawing.Size(240, 18)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(240, 18)
        Me.LabelControl5.StyleController = Me.LayoutControl1
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "CUSTOMIZE SELECTED CDF CURVE"
        '
        'CaNIBtn
        '
        Me.CaNIBtn.AllowFocus = False
        Me.CaNIBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.CaNIBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CaNIBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CaNIBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CaNIBtn.Appearance.Options.UseBackColor = True
        Me.CaNIBtn.Appearance.Options.UseBorderColor = True
        Me.CaNIBtn.Appearance.Options.UseFont = True
        Me.CaNIBtn.Appearance.Options.UseForeColor = True
        Me.CaNIBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.CaNIBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CaNIBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CaNIBtn.AppearanceHovered.Options.UseBackColor = True
        Me.CaNIBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.CaNIBtn.AppearanceHovered.Options.UseForeColor = True
        Me.CaNIBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CaNIBtn.Location = New System.Drawing.Point(536, 25)
        Me.CaNIBtn.MaximumSize = New System.Drawing.Size(75, 22)
        Me.CaNIBtn.MinimumSize = New System.Drawing.Size(80, 22)
        Me.CaNIBtn.Name = "CaNIBtn"
        Me.CaNIBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.CaNIBtn.Size = New System.Drawing.Size(80, 22)
        Me.CaNIBtn.StyleController = Me.LayoutControl1
        Me.CaNIBtn.TabIndex = 1
        Me.CaNIBtn.Text = "Ca/(N+I)"
        '
        'EsNoIoBtn
        '
        Me.EsNoIoBtn.AllowFocus = False
        Me.EsNoIoBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.EsNoIoBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EsNoIoBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.EsNoIoBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.EsNoIoBtn.Appearance.Options.UseBackColor = True
        Me.EsNoIoBtn.Appearance.Options.UseBorderColor = True
        Me.EsNoIoBtn.Appearance.Options.UseFont = True
        Me.EsNoIoBtn.Appearance.Options.UseForeColor = True
        Me.EsNoIoBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.EsNoIoBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.EsNoIoBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.EsNoIoBtn.AppearanceHovered.Options.UseBackColor = True
        Me.EsNoIoBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.EsNoIoBtn.AppearanceHovered.Options.UseForeColor = True
        Me.EsNoIoBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EsNoIoBtn.Location = New System.Drawing.Point(452, 25)
        Me.EsNoIoBtn.MaximumSize = New System.Drawing.Size(75, 22)
        Me.EsNoIoBtn.MinimumSize = New System.Drawing.Size(80, 22)
        Me.EsNoIoBtn.Name = "EsNoIoBtn"
        Me.EsNoIoBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.EsNoIoBtn.Size = New System.Drawing.Size(80, 22)
        Me.EsNoIoBtn.StyleController = Me.LayoutControl1
        Me.EsNoIoBtn.TabIndex = 1
        Me.EsNoIoBtn.Text = "Es/(No+Io)"
        '
        'CIBtn
        '
        Me.CIBtn.AllowFocus = False
        Me.CIBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.CIBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CIBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CIBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CIBtn.Appearance.Options.UseBackColor = True
        Me.CIBtn.Appearance.Options.UseBorderColor = True
        Me.CIBtn.Appearance.Options.UseFont = True
        Me.CIBtn.Appearance.Options.UseForeColor = True
        Me.CIBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.CIBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CIBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CIBtn.AppearanceHovered.Options.UseBackColor = True
        Me.CIBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.CIBtn.AppearanceHovered.Options.UseForeColor = True
        Me.CIBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CIBtn.Location = New System.Drawing.Point(368, 25)
        Me.CIBtn.MaximumSize = New System.Drawing.Size(75, 22)
        Me.CIBtn.MinimumSize = New System.Drawing.Size(80, 22)
        Me.CIBtn.Name = "CIBtn"
        Me.CIBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.CIBtn.Size = New System.Drawing.Size(80, 22)
        Me.CIBtn.StyleController = Me.LayoutControl1
        Me.CIBtn.TabIndex = 1
        Me.CIBtn.Text = "C/I"
        '
        'NoIoBtn
        '
        Me.NoIoBtn.AllowFocus = False
        Me.NoIoBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.NoIoBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.NoIoBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NoIoBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.NoIoBtn.Appearance.Options.UseBackColor = True
        Me.NoIoBtn.Appearance.Options.UseBorderColor = True
        Me.NoIoBtn.Appearance.Options.UseFont = True
        Me.NoIoBtn.Appearance.Options.UseForeColor = True
        Me.NoIoBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.NoIoBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.NoIoBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.NoIoBtn.AppearanceHovered.Options.UseBackColor = True
        Me.NoIoBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.NoIoBtn.AppearanceHovered.Options.UseForeColor = True
        Me.NoIoBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NoIoBtn.Location = New System.Drawing.Point(284, 25)
        Me.NoIoBtn.MaximumSize = New System.Drawing.Size(75, 22)
        Me.NoIoBtn.MinimumSize = New System.Drawing.Size(80, 22)
        Me.NoIoBtn.Name = "NoIoBtn"
        Me.NoIoBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.NoIoBtn.Size = New System.Drawing.Size(80, 22)
        Me.NoIoBtn.StyleController = Me.LayoutControl1
        Me.NoIoBtn.TabIndex = 1
        Me.NoIoBtn.Text = "No/Io"
        '
        'IoBtn
        '
        Me.IoBtn.AllowFocus = False
        Me.IoBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.IoBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.IoBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.IoBtn.Appearance.Options.UseBackColor = True
        Me.IoBtn.Appearance.Options.UseBorderColor = True
        Me.IoBtn.Appearance.Options.UseFont = True
        Me.IoBtn.Appearance.Options.UseForeColor = True
        Me.IoBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.IoBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.IoBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.IoBtn.AppearanceHovered.Options.UseBackColor = True
        Me.IoBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.IoBtn.AppearanceHovered.Options.UseForeColor = True
        Me.IoBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IoBtn.Location = New System.Drawing.Point(200, 25)
        Me.IoBtn.MaximumSize = New System.Drawing.Size(75, 22)
        Me.IoBtn.MinimumSize = New System.Drawing.Size(80, 22)
        Me.IoBtn.Name = "IoBtn"
        Me.IoBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.IoBtn.Size = New System.Drawing.Size(80, 22)
        Me.IoBtn.StyleController = Me.LayoutControl1
        Me.IoBtn.TabIndex = 1
        Me.IoBtn.Text = "Io"
        '
        'X1
        '
        Me.X1.Location = New System.Drawing.Point(250, 541)
        Me.X1.MaximumSize = New System.Drawing.Size(68, 20)
        Me.X1.MinimumSize = New System.Drawing.Size(68, 20)
        Me.X1.Name = "X1"
        Me.X1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.X1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X1.Properties.Appearance.Options.UseBackColor = True
        Me.X1.Properties.Appearance.Options.UseBorderColor = True
        Me.X1.Properties.Appearance.Options.UseTextOptions = True
        Me.X1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.X1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.X1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X1.Size = New System.Drawing.Size(68, 20)
        Me.X1.StyleController = Me.LayoutControl1
        Me.X1.TabIndex = 15
        '
        'Y2
        '
        Me.Y2.Location = New System.Drawing.Point(320, 565)
        Me.Y2.MaximumSize = New System.Drawing.Size(68, 20)
        Me.Y2.MinimumSize = New System.Drawing.Size(68, 20)
        Me.Y2.Name = "Y2"
        Me.Y2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Y2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y2.Properties.Appearance.Options.UseBackColor = True
        Me.Y2.Properties.Appearance.Options.UseBorderColor = True
        Me.Y2.Properties.Appearance.Options.UseTextOptions = True
        Me.Y2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Y2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Y2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Y2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y2.Size = New System.Drawing.Size(68, 20)
        Me.Y2.StyleController = Me.LayoutControl1
        Me.Y2.TabIndex = 18
        '
        'Y1
        '
        Me.Y1.Location = New System.Drawing.Point(250, 565)
        Me.Y1.MaximumSize = New System.Drawing.Size(68, 20)
        Me.Y1.MinimumSize = New System.Drawing.Size(68, 20)
        Me.Y1.Name = "Y1"
        Me.Y1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Y1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y1.Properties.Appearance.Options.UseBackColor = True
        Me.Y1.Properties.Appearance.Options.UseBorderColor = True
        Me.Y1.Properties.Appearance.Options.UseTextOptions = True
        Me.Y1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Y1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Y1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Y1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y1.Size = New System.Drawing.Size(68, 20)
        Me.Y1.StyleController = Me.LayoutControl1
        Me.Y1.TabIndex = 17
        '
        'X2
        '
        Me.X2.Location = New System.Drawing.Point(320, 541)
        Me.X2.MaximumSize = New System.Drawing.Size(68, 20)
        Me.X2.MinimumSize = New System.Drawing.Size(68, 20)
        Me.X2.Name = "X2"
        Me.X2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.X2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X2.Properties.Appearance.Options.UseBackColor = True
        Me.X2.Properties.Appearance.Options.UseBorderColor = True
        Me.X2.Properties.Appearance.Options.UseTextOptions = True
        Me.X2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.X2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.X2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X2.Size = New System.Drawing.Size(68, 20)
        Me.X2.StyleController = Me.LayoutControl1
        Me.X2.TabIndex = 16
        '
        'AutoRangeBtn
        '
        Me.AutoRangeBtn.AllowFocus = False
        Me.AutoRangeBtn.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.AutoRangeBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AutoRangeBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.AutoRangeBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.AutoRangeBtn.Appearance.Options.UseBackColor = True
        Me.AutoRangeBtn.Appearance.Options.UseBorderColor = True
        Me.AutoRangeBtn.Appearance.Options.UseFont = True
        Me.AutoRangeBtn.Appearance.Options.UseForeColor = True
        Me.AutoRangeBtn.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.AutoRangeBtn.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.AutoRangeBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AutoRangeBtn.AppearanceHovered.Options.UseBackColor = True
        Me.AutoRangeBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.AutoRangeBtn.AppearanceHovered.Options.UseForeColor = True
        Me.AutoRangeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoRangeBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AutoRangeBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.AutoRangeBtn.Location = New System.Drawing.Point(392, 541)
        Me.AutoRangeBtn.MaximumSize = New System.Drawing.Size(44, 44)
        Me.AutoRangeBtn.MinimumSize = New System.Drawing.Size(44, 44)
        Me.AutoRangeBtn.Name = "AutoRangeBtn"
        Me.AutoRangeBtn.Size = New System.Drawing.Size(44, 44)
        Me.AutoRangeBtn.StyleController = Me.LayoutControl1
        Me.AutoRangeBtn.TabIndex = 1
        Me.AutoRangeBtn.Text = "AUTO" & vbCrLf & "RANGE"
        '
        'RemoveAllbutton
        '
        Me.RemoveAllbutton.AllowFocus = False
        Me.RemoveAllbutton.Appearance.BackColor = System.Drawing.Color.White
        Me.RemoveAllbutton.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.RemoveAllbutton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RemoveAllbutton.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.RemoveAllbutton.Appearance.Options.UseBackColor = True
        Me.RemoveAllbutton.Appearance.Options.UseBorderColor = True
        Me.RemoveAllbutton.Appearance.Options.UseFont = True
        Me.RemoveAllbutton.Appearance.Options.UseForeColor = True
        Me.RemoveAllbutton.AppearanceHovered.BackColor = System.Drawing.Color.DarkRed
        Me.RemoveAllbutton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.RemoveAllbutton.AppearanceHovered.Options.UseBackColor = True
        Me.RemoveAllbutton.AppearanceHovered.Options.UseForeColor = True
        Me.RemoveAllbutton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllbutton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RemoveAllbutton.ImageOptions.Image = CType(resources.GetObject("RemoveAllbutton.ImageOptions.Image"), System.Drawing.Image)
        Me.RemoveAllbutton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.RemoveAllbutton.ImageOptions.ImageUri.Uri = "Delete;Size32x32;GrayScaled"
        Me.RemoveAllbutton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.RemoveAllbutton.Location = New System.Drawing.Point(5, 529)
        Me.RemoveAllbutton.Margin = New System.Windows.Forms.Padding(0)
        Me.RemoveAllbutton.MaximumSize = New System.Drawing.Size(55, 56)
        Me.RemoveAllbutton.MinimumSize = New System.Drawing.Size(180, 56)
        Me.RemoveAllbutton.Name = "RemoveAllbutton"
        Me.RemoveAllbutton.Size = New System.Drawing.Size(180, 56)
        Me.RemoveAllbutton.StyleController = Me.LayoutControl1
        Me.RemoveAllbutton.TabIndex = 1
        Me.RemoveAllbutton.Text = "REMOVE ALL"
        '
        'MoveUPButton
        '
        Me.MoveUPButton.AllowFocus = False
        Me.MoveUPButton.Appearance.BackColor = System.Drawing.Color.DarkBlue
        Me.MoveUPButton.Appearance.BorderColor = System.Drawing.Color.DarkBlue
        Me.MoveUPButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MoveUPButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.MoveUPButton.Appearance.Options.UseBackColor = True
        Me.MoveUPButton.Appearance.Options.UseBorderColor = True
        Me.MoveUPButton.Appearance.Options.UseFont = True
        Me.MoveUPButton.Appearance.Options.UseForeColor = True
        Me.MoveUPButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(0, 0, 82)
        Me.MoveUPButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(0, 0, 82)
        Me.MoveUPButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.MoveUPButton.AppearanceHovered.Options.UseBackColor = True
        Me.MoveUPButton.AppearanceHovered.Options.UseBorderColor = True
        Me.MoveUPButton.AppearanceHovered.Options.UseForeColor = True
        Me.MoveUPButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MoveUPButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.MoveUPButton.ImageOptions.Image = CType(resources.GetObject("MoveUPButton.ImageOptions.Image"), System.Drawing.Image)
        Me.MoveUPButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.MoveUPButton.ImageOptions.ImageUri.Uri = "Delete;Size32x32;GrayScaled"
        Me.MoveUPButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.MoveUPButton.Location = New System.Drawing.Point(127, 471)
        Me.MoveUPButton.Margin = New System.Windows.Forms.Padding(0)
        Me.MoveUPButton.MaximumSize = New System.Drawing.Size(58, 56)
        Me.MoveUPButton.MinimumSize = New System.Drawing.Size(58, 56)
        Me.MoveUPButton.Name = "MoveUPButton"
        Me.MoveUPButton.Size = New System.Drawing.Size(58, 56)
        Me.MoveUPButton.StyleController = Me.LayoutControl1
        Me.MoveUPButton.TabIndex = 1
        Me.MoveUPButton.Text = "UP"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Location = New System.Drawing.Point(198, 519)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(42, 18)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(240, 18)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(240, 18)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "CUSTOMIZE CHART AXIS"
        '
        'ChoiceLyneStyle
        '
        Me.ChoiceLyneStyle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChoiceLyneStyle.EditValue = "SOLID LINE"
        Me.ChoiceLyneStyle.Location = New System.Drawing.Point(336, 422)
        Me.ChoiceLyneStyle.MaximumSize = New System.Drawing.Size(100, 26)
        Me.ChoiceLyneStyle.MinimumSize = New System.Drawing.Size(100, 26)
        Me.ChoiceLyneStyle.Name = "ChoiceLyneStyle"
        Me.ChoiceLyneStyle.Properties.AllowFocused = False
        Me.ChoiceLyneStyle.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ChoiceLyneStyle.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ChoiceLyneStyle.Properties.Appearance.Options.UseBackColor = True
        Me.ChoiceLyneStyle.Properties.Appearance.Options.UseBorderColor = True
        Me.ChoiceLyneStyle.Properties.Appearance.Options.UseTextOptions = True
        Me.ChoiceLyneStyle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChoiceLyneStyle.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.ChoiceLyneStyle.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ChoiceLyneStyle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject13.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject13.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject13.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject13.Options.UseBackColor = True
        SerializableAppearanceObject13.Options.UseBorderColor = True
        SerializableAppearanceObject13.Options.UseForeColor = True
        Me.ChoiceLyneStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.ChoiceLyneStyle.Properties.DropDownRows = 3
        Me.ChoiceLyneStyle.Properties.Items.AddRange(New Object() {"SOLID LINE", "DASH LINE", "DOT LINE"})
        Me.ChoiceLyneStyle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ChoiceLyneStyle.Properties.UseReadOnlyAppearance = False
        Me.ChoiceLyneStyle.Size = New System.Drawing.Size(100, 26)
        Me.ChoiceLyneStyle.StyleController = Me.LayoutControl1
        Me.ChoiceLyneStyle.TabIndex = 12
        '
        'LegendInsideBtn
        '
        Me.LegendInsideBtn.AllowFocus = False
        Me.LegendInsideBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.LegendInsideBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LegendInsideBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LegendInsideBtn.Appearance.ForeColor = System.Drawing.Color.LightGray
        Me.LegendInsideBtn.Appearance.Options.UseBackColor = True
        Me.LegendInsideBtn.Appearance.Options.UseBorderColor = True
        Me.LegendInsideBtn.Appearance.Options.UseFont = True
        Me.LegendInsideBtn.Appearance.Options.UseForeColor = True
        Me.LegendInsideBtn.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.LegendInsideBtn.AppearanceDisabled.BorderColor = System.Drawing.Color.FromArgb(0, 80, 0)
        Me.LegendInsideBtn.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.LegendInsideBtn.AppearanceDisabled.Options.UseBackColor = True
        Me.LegendInsideBtn.AppearanceDisabled.Options.UseBorderColor = True
        Me.LegendInsideBtn.AppearanceDisabled.Options.UseForeColor = True
        Me.LegendInsideBtn.AppearanceHovered.BackColor = System.Drawing.Color.White
        Me.LegendInsideBtn.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(0, 80, 0)
        Me.LegendInsideBtn.AppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(0, 80, 0)
        Me.LegendInsideBtn.AppearanceHovered.Options.UseBackColor = True
        Me.LegendInsideBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.LegendInsideBtn.AppearanceHovered.Options.UseForeColor = True
        Me.LegendInsideBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LegendInsideBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LegendInsideBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.LegendInsideBtn.Location = New System.Drawing.Point(888, 438)
        Me.LegendInsideBtn.MaximumSize = New System.Drawing.Size(0, 37)
        Me.LegendInsideBtn.MinimumSize = New System.Drawing.Size(106, 38)
        Me.LegendInsideBtn.Name = "LegendInsideBtn"
        Me.LegendInsideBtn.Size = New System.Drawing.Size(106, 38)
        Me.LegendInsideBtn.StyleController = Me.LayoutControl1
        Me.LegendInsideBtn.TabIndex = 1
        Me.LegendInsideBtn.Text = "SHOW LEGEND" & vbCrLf & "INSIDE CHART"
        '
        'NOLegendBtn
        '
        Me.NOLegendBtn.AllowFocus = False
        Me.NOLegendBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.NOLegendBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.NOLegendBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NOLegendBtn.Appearance.ForeColor = System.Drawing.Color.LightGray
        Me.NOLegendBtn.Appearance.Options.UseBackColor = True
        Me.NOLegendBtn.Appearance.Options.UseBorderColor = True
        Me.NOLegendBtn.Appearance.Options.UseFont = True
        Me.NOLegendBtn.Appearance.Options.UseForeColor = True
        Me.NOLegendBtn.AppearanceDisabled.BackColor = System.Drawing.Color.DarkRed
        Me.NOLegendBtn.AppearanceDisabled.BorderColor = System.Drawing.Color.FromArgb(80, 0, 0)
        Me.NOLegendBtn.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.NOLegendBtn.AppearanceDisabled.Options.UseBackColor = True
        Me.NOLegendBtn.AppearanceDisabled.Options.UseBorderColor = True
        Me.NOLegendBtn.AppearanceDisabled.Options.UseForeColor = True
        Me.NOLegendBtn.AppearanceHovered.BackColor = System.Drawing.Color.White
        Me.NOLegendBtn.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(80, 0, 0)
        Me.NOLegendBtn.AppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(80, 0, 0)
        Me.NOLegendBtn.AppearanceHovered.Options.UseBackColor = True
        Me.NOLegendBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.NOLegendBtn.AppearanceHovered.Options.UseForeColor = True
        Me.NOLegendBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NOLegendBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.NOLegendBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.NOLegendBtn.Location = New System.Drawing.Point(888, 477)
        Me.NOLegendBtn.MaximumSize = New System.Drawing.Size(0, 37)
        Me.NOLegendBtn.MinimumSize = New System.Drawing.Size(106, 38)
        Me.NOLegendBtn.Name = "NOLegendBtn"
        Me.NOLegendBtn.Size = New System.Drawing.Size(106, 38)
        Me.NOLegendBtn.StyleController = Me.LayoutControl1
        Me.NOLegendBtn.TabIndex = 1
        Me.NOLegendBtn.Text = "NO LEGEND"
        '
        'LegendOutsideBtn
        '
        Me.LegendOutsideBtn.AllowFocus = False
        Me.LegendOutsideBtn.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.LegendOutsideBtn.Appearance.BorderColor = System.Drawing.Color.FromArgb(0, 80, 0)
        Me.LegendOutsideBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LegendOutsideBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.LegendOutsideBtn.Appearance.Options.UseBackColor = True
        Me.LegendOutsideBtn.Appearance.Options.UseBorderColor = True
        Me.LegendOutsideBtn.Appearance.Options.UseFont = True
        Me.LegendOutsideBtn.Appearance.Options.UseForeColor = True
        Me.LegendOutsideBtn.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.LegendOutsideBtn.AppearanceDisabled.BorderColor = System.Drawing.Color.FromArgb(0, 80, 0)
        Me.LegendOutsideBtn.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.LegendOutsideBtn.AppearanceDisabled.Options.UseBackColor = True
        Me.LegendOutsideBtn.AppearanceDisabled.Options.UseBorderColor = True
        Me.LegendOutsideBtn.AppearanceDisabled.Options.UseForeColor = True
        Me.LegendOutsideBtn.AppearanceHovered.BackColor = System.Drawing.Color.DarkGreen
        Me.LegendOutsideBtn.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(0, 80, 0)
        Me.LegendOutsideBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.LegendOutsideBtn.AppearanceHovered.Options.UseBackColor = True
        Me.LegendOutsideBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.LegendOutsideBtn.AppearanceHovered.Options.UseForeColor = True
        Me.LegendOutsideBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LegendOutsideBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LegendOutsideBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.LegendOutsideBtn.Location = New System.Drawing.Point(888, 399)
        Me.LegendOutsideBtn.MaximumSize = New System.Drawing.Size(0, 37)
        Me.LegendOutsideBtn.MinimumSize = New System.Drawing.Size(106, 38)
        Me.LegendOutsideBtn.Name = "LegendOutsideBtn"
        Me.LegendOutsideBtn.Size = New System.Drawing.Size(106, 38)
        Me.LegendOutsideBtn.StyleController = Me.LayoutControl1
        Me.LegendOutsideBtn.TabIndex = 1
        Me.LegendOutsideBtn.Text = "SHOW LEGEND" & vbCrLf & "OUTSIDE CHART"
        '
        'QuickImage
        '
        Me.QuickImage.AllowFocus = False
        Me.QuickImage.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.QuickImage.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.QuickImage.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuickImage.Appearance.ForeColor = System.Drawing.Color.White
        Me.QuickImage.Appearance.Options.UseBackColor = True
        Me.QuickImage.Appearance.Options.UseBorderColor = True
        Me.QuickImage.Appearance.Options.UseFont = True
        Me.QuickImage.Appearance.Options.UseForeColor = True
        Me.QuickImage.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.QuickImage.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.QuickImage.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.QuickImage.AppearanceHovered.Options.UseBackColor = True
        Me.QuickImage.AppearanceHovered.Options.UseBorderColor = True
        Me.QuickImage.AppearanceHovered.Options.UseForeColor = True
        Me.QuickImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QuickImage.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.QuickImage.ImageOptions.Image = CType(resources.GetObject("QuickImage.ImageOptions.Image"), System.Drawing.Image)
        Me.QuickImage.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.QuickImage.Location = New System.Drawing.Point(891, 314)
        Me.QuickImage.MaximumSize = New System.Drawing.Size(22, 24)
        Me.QuickImage.MinimumSize = New System.Drawing.Size(22, 24)
        Me.QuickImage.Name = "QuickImage"
        Me.QuickImage.Size = New System.Drawing.Size(22, 24)
        Me.QuickImage.StyleController = Me.LayoutControl1
        Me.QuickImage.TabIndex = 1
        Me.QuickImage.Text = "Quick export the chart as a .png file"
        '
        'ImportIoCritBtn
        '
        Me.ImportIoCritBtn.AllowFocus = False
        Me.ImportIoCritBtn.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ImportIoCritBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ImportIoCritBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.ImportIoCritBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.ImportIoCritBtn.Appearance.Options.UseBackColor = True
        Me.ImportIoCritBtn.Appearance.Options.UseBorderColor = True
        Me.ImportIoCritBtn.Appearance.Options.UseFont = True
        Me.ImportIoCritBtn.Appearance.Options.UseForeColor = True
        Me.ImportIoCritBtn.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ImportIoCritBtn.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.ImportIoCritBtn.AppearanceHovered.Options.UseBackColor = True
        Me.ImportIoCritBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.ImportIoCritBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImportIoCritBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ImportIoCritBtn.Location = New System.Drawing.Point(362, 476)
        Me.ImportIoCritBtn.MaximumSize = New System.Drawing.Size(73, 20)
        Me.ImportIoCritBtn.MinimumSize = New System.Drawing.Size(74, 36)
        Me.ImportIoCritBtn.Name = "ImportIoCritBtn"
        Me.ImportIoCritBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ImportIoCritBtn.Size = New System.Drawing.Size(74, 36)
        Me.ImportIoCritBtn.StyleController = Me.LayoutControl1
        Me.ImportIoCritBtn.TabIndex = 1
        Me.ImportIoCritBtn.Text = "IMPORT Io" & vbCrLf & "CRITERION"
        '
        'ScaleFactorBox
        '
        Me.ScaleFactorBox.Location = New System.Drawing.Point(200, 491)
        Me.ScaleFactorBox.MaximumSize = New System.Drawing.Size(80, 20)
        Me.ScaleFactorBox.MinimumSize = New System.Drawing.Size(80, 20)
        Me.ScaleFactorBox.Name = "ScaleFactorBox"
        Me.ScaleFactorBox.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ScaleFactorBox.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ScaleFactorBox.Properties.Appearance.Options.UseBackColor = True
        Me.ScaleFactorBox.Properties.Appearance.Options.UseBorderColor = True
        Me.ScaleFactorBox.Properties.Appearance.Options.UseTextOptions = True
        Me.ScaleFactorBox.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ScaleFactorBox.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ScaleFactorBox.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ScaleFactorBox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ScaleFactorBox.Size = New System.Drawing.Size(80, 20)
        Me.ScaleFactorBox.StyleController = Me.LayoutControl1
        Me.ScaleFactorBox.TabIndex = 14
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LCIChart, Me.LCIMarkerPnl, Me.EmptySpaceItem7, Me.EmptySpaceItem2, Me.LCGCriterion, Me.LCGParameters, Me.EmptySpaceItem10, Me.EmptySpaceItem6, Me.LayoutControlGroup3, Me.LCGPlotrange, Me.LCGExport, Me.LCIImage1, Me.LCIImage3, Me.LCIImage2, Me.EmptySpaceItem3, Me.LayoutControlItem11})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(996, 590)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem4, Me.LCIAddButton, Me.LCIRemoveButton1, Me.LCIRemoveButton, Me.LCIRemoveButton2})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(190, 590)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LabelControl7
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(184, 22)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(184, 22)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(184, 22)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "LayoutControlItem8"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.GridControl1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(184, 444)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LCIAddButton
        '
        Me.LCIAddButton.Control = Me.AddButton
        Me.LCIAddButton.CustomizationFormText = "LCIAddButton"
        Me.LCIAddButton.Location = New System.Drawing.Point(0, 466)
        Me.LCIAddButton.MaxSize = New System.Drawing.Size(62, 60)
        Me.LCIAddButton.MinSize = New System.Drawing.Size(62, 60)
        Me.LCIAddButton.Name = "LCIAddButton"
        Me.LCIAddButton.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 2)
        Me.LCIAddButton.Size = New System.Drawing.Size(62, 60)
        Me.LCIAddButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAddButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAddButton.TextVisible = False
        '
        'LCIRemoveButton1
        '
        Me.LCIRemoveButton1.Control = Me.RemoveAllbutton
        Me.LCIRemoveButton1.CustomizationFormText = "LCIRemoveButton"
        Me.LCIRemoveButton1.Location = New System.Drawing.Point(0, 526)
        Me.LCIRemoveButton1.MaxSize = New System.Drawing.Size(79, 58)
        Me.LCIRemoveButton1.MinSize = New System.Drawing.Size(79, 58)
        Me.LCIRemoveButton1.Name = "LCIRemoveButton1"
        Me.LCIRemoveButton1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCIRemoveButton1.Size = New System.Drawing.Size(184, 58)
        Me.LCIRemoveButton1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIRemoveButton1.Text = "LCIRemoveButton"
        Me.LCIRemoveButton1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIRemoveButton1.TextVisible = False
        '
        'LCIRemoveButton
        '
        Me.LCIRemoveButton.Control = Me.RemoveButton
        Me.LCIRemoveButton.CustomizationFormText = "LCIRemoveButton"
        Me.LCIRemoveButton.Location = New System.Drawing.Point(62, 466)
        Me.LCIRemoveButton.MaxSize = New System.Drawing.Size(61, 0)
        Me.LCIRemoveButton.MinSize = New System.Drawing.Size(61, 50)
        Me.LCIRemoveButton.Name = "LCIRemoveButton"
        Me.LCIRemoveButton.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 2, 2)
        Me.LCIRemoveButton.Size = New System.Drawing.Size(61, 60)
        Me.LCIRemoveButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIRemoveButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIRemoveButton.TextVisible = False
        '
        'LCIRemoveButton2
        '
        Me.LCIRemoveButton2.Control = Me.MoveUPButton
        Me.LCIRemoveButton2.CustomizationFormText = "LCIRemoveButton"
        Me.LCIRemoveButton2.Location = New System.Drawing.Point(123, 466)
        Me.LCIRemoveButton2.MaxSize = New System.Drawing.Size(62, 60)
        Me.LCIRemoveButton2.MinSize = New System.Drawing.Size(61, 60)
        Me.LCIRemoveButton2.Name = "LCIRemoveButton2"
        Me.LCIRemoveButton2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 2, 2)
        Me.LCIRemoveButton2.Size = New System.Drawing.Size(61, 60)
        Me.LCIRemoveButton2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIRemoveButton2.Text = "LCIRemoveButton"
        Me.LCIRemoveButton2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIRemoveButton2.TextVisible = False
        '
        'LCIChart
        '
        Me.LCIChart.Control = Me.Chart
        Me.LCIChart.CustomizationFormText = "LCIChart"
        Me.LCIChart.Location = New System.Drawing.Point(195, 52)
        Me.LCIChart.Name = "LCIChart"
        Me.LCIChart.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 0)
        Me.LCIChart.Size = New System.Drawing.Size(687, 345)
        Me.LCIChart.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChart.TextVisible = False
        '
        'LCIMarkerPnl
        '
        Me.LCIMarkerPnl.Control = Me.MarkerPanel
        Me.LCIMarkerPnl.CustomizationFormText = "LCIMarkerPnl"
        Me.LCIMarkerPnl.Location = New System.Drawing.Point(443, 397)
        Me.LCIMarkerPnl.Name = "LCIMarkerPnl"
        Me.LCIMarkerPnl.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCIMarkerPnl.Size = New System.Drawing.Size(439, 120)
        Me.LCIMarkerPnl.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMarkerPnl.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(190, 0)
        Me.EmptySpaceItem7.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(1, 590)
        Me.EmptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(882, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(4, 30)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(4, 590)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGCriterion
        '
        Me.LCGCriterion.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGCriterion.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGCriterion.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGCriterion.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGCriterion.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIIocrit, Me.LayoutControlItem2, Me.LCINoIoCrit, Me.LCICICrit, Me.LCIEsNoIoCrit, Me.LCICaNICrit})
        Me.LCGCriterion.Location = New System.Drawing.Point(886, 0)
        Me.LCGCriterion.Name = "LCGCriterion"
        Me.LCGCriterion.OptionsItemText.TextToControlDistance = 5
        Me.LCGCriterion.Size = New System.Drawing.Size(110, 269)
        Me.LCGCriterion.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 52, 2)
        Me.LCGCriterion.TextVisible = False
        '
        'LCIIocrit
        '
        Me.LCIIocrit.Control = Me.IoCrit
        Me.LCIIocrit.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCIIocrit.Location = New System.Drawing.Point(0, 18)
        Me.LCIIocrit.MaxSize = New System.Drawing.Size(90, 39)
        Me.LCIIocrit.MinSize = New System.Drawing.Size(90, 39)
        Me.LCIIocrit.Name = "LCIIocrit"
        Me.LCIIocrit.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIIocrit.Size = New System.Drawing.Size(104, 39)
        Me.LCIIocrit.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIIocrit.Text = "Io [dBW/kHz]"
        Me.LCIIocrit.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIIocrit.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIIocrit.TextSize = New System.Drawing.Size(64, 13)
        Me.LCIIocrit.TextToControlDistance = 2
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl1
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(104, 18)
        Me.LayoutControlItem2.Text = "LayoutControlItem8"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCINoIoCrit
        '
        Me.LCINoIoCrit.Control = Me.NoIoCrit
        Me.LCINoIoCrit.CustomizationFormText = "No/Io [dB]"
        Me.LCINoIoCrit.Location = New System.Drawing.Point(0, 57)
        Me.LCINoIoCrit.MaxSize = New System.Drawing.Size(90, 39)
        Me.LCINoIoCrit.MinSize = New System.Drawing.Size(90, 39)
        Me.LCINoIoCrit.Name = "LCINoIoCrit"
        Me.LCINoIoCrit.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCINoIoCrit.Size = New System.Drawing.Size(104, 39)
        Me.LCINoIoCrit.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCINoIoCrit.Text = "No/Io [dB]"
        Me.LCINoIoCrit.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCINoIoCrit.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCINoIoCrit.TextSize = New System.Drawing.Size(50, 13)
        Me.LCINoIoCrit.TextToControlDistance = 2
        '
        'LCICICrit
        '
        Me.LCICICrit.Control = Me.CICrit
        Me.LCICICrit.CustomizationFormText = "C/I [dB]"
        Me.LCICICrit.Location = New System.Drawing.Point(0, 96)
        Me.LCICICrit.MaxSize = New System.Drawing.Size(90, 39)
        Me.LCICICrit.MinSize = New System.Drawing.Size(90, 39)
        Me.LCICICrit.Name = "LCICICrit"
        Me.LCICICrit.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICICrit.Size = New System.Drawing.Size(104, 39)
        Me.LCICICrit.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICICrit.Text = "C/I [dB]"
        Me.LCICICrit.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCICICrit.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICICrit.TextSize = New System.Drawing.Size(38, 13)
        Me.LCICICrit.TextToControlDistance = 2
        '
        'LCIEsNoIoCrit
        '
        Me.LCIEsNoIoCrit.Control = Me.EsNoIoCrit
        Me.LCIEsNoIoCrit.CustomizationFormText = "Es/(Io+No) [dB]"
        Me.LCIEsNoIoCrit.Location = New System.Drawing.Point(0, 135)
        Me.LCIEsNoIoCrit.MaxSize = New System.Drawing.Size(90, 39)
        Me.LCIEsNoIoCrit.MinSize = New System.Drawing.Size(90, 39)
        Me.LCIEsNoIoCrit.Name = "LCIEsNoIoCrit"
        Me.LCIEsNoIoCrit.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEsNoIoCrit.Size = New System.Drawing.Size(104, 39)
        Me.LCIEsNoIoCrit.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEsNoIoCrit.Text = "Es/(No+Io) [dB]"
        Me.LCIEsNoIoCrit.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIEsNoIoCrit.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEsNoIoCrit.TextSize = New System.Drawing.Size(77, 13)
        Me.LCIEsNoIoCrit.TextToControlDistance = 2
        '
        'LCICaNICrit
        '
        Me.LCICaNICrit.Control = Me.CaNICrit
        Me.LCICaNICrit.CustomizationFormText = "Ca/(N+I) [dB]"
        Me.LCICaNICrit.Location = New System.Drawing.Point(0, 174)
        Me.LCICaNICrit.MaxSize = New System.Drawing.Size(90, 39)
        Me.LCICaNICrit.MinSize = New System.Drawing.Size(90, 39)
        Me.LCICaNICrit.Name = "LCICaNICrit"
        Me.LCICaNICrit.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICaNICrit.Size = New System.Drawing.Size(104, 39)
        Me.LCICaNICrit.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICaNICrit.Text = "Ca/(N+I) [dB]"
        Me.LCICaNICrit.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCICaNICrit.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICaNICrit.TextSize = New System.Drawing.Size(67, 13)
        Me.LCICaNICrit.TextToControlDistance = 2
        '
        'LCGParameters
        '
        Me.LCGParameters.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGParameters.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGParameters.CustomizationFormText = "Parameters"
        Me.LCGParameters.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem8, Me.LayoutControlItem7, Me.LayoutControlItem9, Me.LCICaNI, Me.LCIEsNoIo, Me.LCICI, Me.LCINoIo, Me.LCIIo})
        Me.LCGParameters.Location = New System.Drawing.Point(195, 0)
        Me.LCGParameters.Name = "LCGParameters"
        Me.LCGParameters.OptionsItemText.TextToControlDistance = 5
        Me.LCGParameters.Size = New System.Drawing.Size(687, 52)
        Me.LCGParameters.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 3, 2, 2)
        Me.LCGParameters.Text = "Parameters"
        Me.LCGParameters.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.LabelControl8
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(700, 20)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(296, 20)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(680, 20)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.CONTACTvsSIMULATION
        Me.LayoutControlItem7.Location = New System.Drawing.Point(420, 20)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(130, 26)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.REFERENCEbw
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(550, 20)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(130, 26)
        Me.LayoutControlItem9.Text = "LayoutControlItem6"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LCICaNI
        '
        Me.LCICaNI.Control = Me.CaNIBtn
        Me.LCICaNI.CustomizationFormText = "LayoutControlItem2"
        Me.LCICaNI.Location = New System.Drawing.Point(336, 20)
        Me.LCICaNI.Name = "LCICaNI"
        Me.LCICaNI.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICaNI.Size = New System.Drawing.Size(84, 26)
        Me.LCICaNI.Text = "LayoutControlItem2"
        Me.LCICaNI.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICaNI.TextVisible = False
        '
        'LCIEsNoIo
        '
        Me.LCIEsNoIo.Control = Me.EsNoIoBtn
        Me.LCIEsNoIo.CustomizationFormText = "LayoutControlItem2"
        Me.LCIEsNoIo.Location = New System.Drawing.Point(252, 20)
        Me.LCIEsNoIo.Name = "LCIEsNoIo"
        Me.LCIEsNoIo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEsNoIo.Size = New System.Drawing.Size(84, 26)
        Me.LCIEsNoIo.Text = "LayoutControlItem2"
        Me.LCIEsNoIo.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIEsNoIo.TextVisible = False
        '
        'LCICI
        '
        Me.LCICI.Control = Me.CIBtn
        Me.LCICI.CustomizationFormText = "LayoutControlItem2"
        Me.LCICI.Location = New System.Drawing.Point(168, 20)
        Me.LCICI.Name = "LCICI"
        Me.LCICI.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICI.Size = New System.Drawing.Size(84, 26)
        Me.LCICI.Text = "LayoutControlItem2"
        Me.LCICI.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICI.TextVisible = False
        '
        'LCINoIo
        '
        Me.LCINoIo.Control = Me.NoIoBtn
        Me.LCINoIo.CustomizationFormText = "LayoutControlItem2"
        Me.LCINoIo.Location = New System.Drawing.Point(84, 20)
        Me.LCINoIo.Name = "LCINoIo"
        Me.LCINoIo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCINoIo.Size = New System.Drawing.Size(84, 26)
        Me.LCINoIo.Text = "LayoutControlItem2"
        Me.LCINoIo.TextSize = New System.Drawing.Size(0, 0)
        Me.LCINoIo.TextVisible = False
        '
        'LCIIo
        '
        Me.LCIIo.Control = Me.IoBtn
        Me.LCIIo.CustomizationFormText = "LayoutControlItem2"
        Me.LCIIo.Location = New System.Drawing.Point(0, 20)
        Me.LCIIo.Name = "LCIIo"
        Me.LCIIo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIIo.Size = New System.Drawing.Size(84, 26)
        Me.LCIIo.Text = "LayoutControlItem2"
        Me.LCIIo.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIIo.TextVisible = False
        '
        'EmptySpaceItem10
        '
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(191, 0)
        Me.EmptySpaceItem10.MinSize = New System.Drawing.Size(4, 30)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(4, 590)
        Me.EmptySpaceItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(441, 397)
        Me.EmptySpaceItem6.MaxSize = New System.Drawing.Size(2, 2)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(2, 2)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(2, 193)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LayoutControlGroup3.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIColor2, Me.LCII2, Me.LayoutControlItem13, Me.LayoutControlItem10, Me.LayoutControlItem12, Me.LCIScaling, Me.LayoutControlItem6})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(195, 397)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(246, 120)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LCIColor2
        '
        Me.LCIColor2.Control = Me.ColorChoice
        Me.LCIColor2.CustomizationFormText = "LCIColor1"
        Me.LCIColor2.Location = New System.Drawing.Point(0, 20)
        Me.LCIColor2.MinSize = New System.Drawing.Size(134, 30)
        Me.LCIColor2.Name = "LCIColor2"
        Me.LCIColor2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIColor2.Size = New System.Drawing.Size(136, 30)
        Me.LCIColor2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColor2.Text = "LCIColor1"
        Me.LCIColor2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIColor2.TextVisible = False
        '
        'LCII2
        '
        Me.LCII2.Control = Me.SimName
        Me.LCII2.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCII2.Location = New System.Drawing.Point(0, 50)
        Me.LCII2.MaxSize = New System.Drawing.Size(90, 24)
        Me.LCII2.MinSize = New System.Drawing.Size(90, 24)
        Me.LCII2.Name = "LCII2"
        Me.LCII2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCII2.Size = New System.Drawing.Size(240, 24)
        Me.LCII2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCII2.Text = "Io [dBW/kHz]"
        Me.LCII2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCII2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCII2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCII2.TextToControlDistance = 0
        Me.LCII2.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.LabelControl5
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem13.MaxSize = New System.Drawing.Size(104, 20)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(104, 20)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem13.Size = New System.Drawing.Size(240, 20)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.Text = "LayoutControlItem8"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.ChoiceLyneStyle
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(136, 20)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(104, 30)
        Me.LayoutControlItem10.Text = "LayoutControlItem7"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.ImportIoCritBtn
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(162, 74)
        Me.LayoutControlItem12.MaxSize = New System.Drawing.Size(78, 0)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(78, 40)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem12.Size = New System.Drawing.Size(78, 40)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.Text = "LayoutControlItem6"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LCIScaling
        '
        Me.LCIScaling.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIScaling.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIScaling.AppearanceItemCaptionDisabled.Options.UseTextOptions = True
        Me.LCIScaling.AppearanceItemCaptionDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIScaling.Control = Me.ScaleFactorBox
        Me.LCIScaling.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIScaling.Location = New System.Drawing.Point(0, 74)
        Me.LCIScaling.Name = "LCIScaling"
        Me.LCIScaling.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIScaling.Size = New System.Drawing.Size(84, 40)
        Me.LCIScaling.Text = " Scaling [%]"
        Me.LCIScaling.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIScaling.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIScaling.TextSize = New System.Drawing.Size(43, 13)
        Me.LCIScaling.TextToControlDistance = 2
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.SimpleButton1
        Me.LayoutControlItem6.Location = New System.Drawing.Point(84, 74)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(67, 38)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(78, 40)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LCGPlotrange
        '
        Me.LCGPlotrange.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGPlotrange.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGPlotrange.CustomizationFormText = "LayoutControlGroup2"
        Me.LCGPlotrange.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIX1, Me.LCIY2, Me.LCIY3, Me.LCIX2, Me.LayoutControlItem14, Me.LayoutControlItem1})
        Me.LCGPlotrange.Location = New System.Drawing.Point(195, 517)
        Me.LCGPlotrange.Name = "LCGPlotrange"
        Me.LCGPlotrange.OptionsItemText.TextToControlDistance = 2
        Me.LCGPlotrange.Size = New System.Drawing.Size(246, 73)
        Me.LCGPlotrange.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 2)
        Me.LCGPlotrange.Text = "LayoutControlGroup2"
        Me.LCGPlotrange.TextVisible = False
        '
        'LCIX1
        '
        Me.LCIX1.Control = Me.X1
        Me.LCIX1.CustomizationFormText = "LayoutControlItem3"
        Me.LCIX1.Location = New System.Drawing.Point(0, 20)
        Me.LCIX1.Name = "LCIX1"
        Me.LCIX1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 2)
        Me.LCIX1.Size = New System.Drawing.Size(121, 24)
        Me.LCIX1.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 0, 0, 0)
        Me.LCIX1.Text = "X RANGE"
        Me.LCIX1.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIX1.TextSize = New System.Drawing.Size(43, 13)
        '
        'LCIY2
        '
        Me.LCIY2.Control = Me.Y2
        Me.LCIY2.CustomizationFormText = "LayoutControlItem3"
        Me.LCIY2.Location = New System.Drawing.Point(121, 44)
        Me.LCIY2.Name = "LCIY2"
        Me.LCIY2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 2, 2)
        Me.LCIY2.Size = New System.Drawing.Size(71, 24)
        Me.LCIY2.Text = "X"
        Me.LCIY2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIY2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIY2.TextVisible = False
        '
        'LCIY3
        '
        Me.LCIY3.Control = Me.Y1
        Me.LCIY3.CustomizationFormText = "LayoutControlItem3"
        Me.LCIY3.Location = New System.Drawing.Point(0, 44)
        Me.LCIY3.Name = "LCIY3"
        Me.LCIY3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 2)
        Me.LCIY3.Size = New System.Drawing.Size(121, 24)
        Me.LCIY3.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 0, 0, 0)
        Me.LCIY3.Text = "Y RANGE"
        Me.LCIY3.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIY3.TextSize = New System.Drawing.Size(43, 13)
        '
        'LCIX2
        '
        Me.LCIX2.Control = Me.X2
        Me.LCIX2.CustomizationFormText = "LayoutControlItem3"
        Me.LCIX2.Location = New System.Drawing.Point(121, 20)
        Me.LCIX2.Name = "LCIX2"
        Me.LCIX2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 2, 2)
        Me.LCIX2.Size = New System.Drawing.Size(71, 24)
        Me.LCIX2.Text = "X"
        Me.LCIX2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIX2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIX2.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.AutoRangeBtn
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(192, 20)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem14.Size = New System.Drawing.Size(48, 48)
        Me.LayoutControlItem14.Text = " "
        Me.LayoutControlItem14.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl3
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(104, 20)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(104, 20)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(240, 20)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem8"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCGExport
        '
        Me.LCGExport.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGExport.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGExport.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGExport.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LCGExport.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LCII1, Me.LCIImage, Me.EmptySpaceItem4, Me.LCIImage4, Me.LCIPrint})
        Me.LCGExport.Location = New System.Drawing.Point(886, 269)
        Me.LCGExport.Name = "LCGExport"
        Me.LCGExport.OptionsItemText.TextToControlDistance = 5
        Me.LCGExport.Size = New System.Drawing.Size(110, 130)
        Me.LCGExport.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 24, 2)
        Me.LCGExport.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl2
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(104, 18)
        Me.LayoutControlItem3.Text = "LayoutControlItem8"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCII1
        '
        Me.LCII1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCII1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCII1.Control = Me.FileNameExport
        Me.LCII1.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCII1.Location = New System.Drawing.Point(24, 18)
        Me.LCII1.MaxSize = New System.Drawing.Size(78, 24)
        Me.LCII1.MinSize = New System.Drawing.Size(78, 24)
        Me.LCII1.Name = "LCII1"
        Me.LCII1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        Me.LCII1.Size = New System.Drawing.Size(80, 28)
        Me.LCII1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCII1.Text = "Name"
        Me.LCII1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCII1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCII1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCII1.TextToControlDistance = 0
        Me.LCII1.TextVisible = False
        '
        'LCIImage
        '
        Me.LCIImage.Control = Me.Image
        Me.LCIImage.CustomizationFormText = "LCISingleStep"
        Me.LCIImage.Location = New System.Drawing.Point(52, 50)
        Me.LCIImage.MaxSize = New System.Drawing.Size(52, 44)
        Me.LCIImage.MinSize = New System.Drawing.Size(52, 44)
        Me.LCIImage.Name = "LCIImage"
        Me.LCIImage.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIImage.Size = New System.Drawing.Size(52, 52)
        Me.LCIImage.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage.Text = "LCISingleStep"
        Me.LCIImage.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 46)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(0, 4)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(10, 4)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(104, 4)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIImage4
        '
        Me.LCIImage4.Control = Me.QuickImage
        Me.LCIImage4.CustomizationFormText = "LCISingleStep"
        Me.LCIImage4.Location = New System.Drawing.Point(0, 18)
        Me.LCIImage4.MaxSize = New System.Drawing.Size(24, 28)
        Me.LCIImage4.MinSize = New System.Drawing.Size(24, 28)
        Me.LCIImage4.Name = "LCIImage4"
        Me.LCIImage4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 2, 2)
        Me.LCIImage4.Size = New System.Drawing.Size(24, 28)
        Me.LCIImage4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage4.Text = "LCISingleStep"
        Me.LCIImage4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage4.TextVisible = False
        '
        'LCIPrint
        '
        Me.LCIPrint.Control = Me.Print
        Me.LCIPrint.CustomizationFormText = "LCISingleStep"
        Me.LCIPrint.Location = New System.Drawing.Point(0, 50)
        Me.LCIPrint.Name = "LCIPrint"
        Me.LCIPrint.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPrint.Size = New System.Drawing.Size(52, 52)
        Me.LCIPrint.Text = "LCISingleStep"
        Me.LCIPrint.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPrint.TextVisible = False
        '
        'LCIImage1
        '
        Me.LCIImage1.Control = Me.LegendInsideBtn
        Me.LCIImage1.CustomizationFormText = "LCISingleStep"
        Me.LCIImage1.Location = New System.Drawing.Point(886, 438)
        Me.LCIImage1.Name = "LCIImage1"
        Me.LCIImage1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 0)
        Me.LCIImage1.Size = New System.Drawing.Size(110, 38)
        Me.LCIImage1.Text = "LCISingleStep"
        Me.LCIImage1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage1.TextVisible = False
        '
        'LCIImage3
        '
        Me.LCIImage3.Control = Me.LegendOutsideBtn
        Me.LCIImage3.CustomizationFormText = "LCISingleStep"
        Me.LCIImage3.Location = New System.Drawing.Point(886, 399)
        Me.LCIImage3.Name = "LCIImage3"
        Me.LCIImage3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 1)
        Me.LCIImage3.Size = New System.Drawing.Size(110, 39)
        Me.LCIImage3.Text = "LCISingleStep"
        Me.LCIImage3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage3.TextVisible = False
        '
        'LCIImage2
        '
        Me.LCIImage2.Control = Me.NOLegendBtn
        Me.LCIImage2.CustomizationFormText = "LCISingleStep"
        Me.LCIImage2.Location = New System.Drawing.Point(886, 476)
        Me.LCIImage2.MaxSize = New System.Drawing.Size(52, 41)
        Me.LCIImage2.MinSize = New System.Drawing.Size(52, 41)
        Me.LCIImage2.Name = "LCIImage2"
        Me.LCIImage2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 2)
        Me.LCIImage2.Size = New System.Drawing.Size(110, 41)
        Me.LCIImage2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage2.Text = "LCISingleStep"
        Me.LCIImage2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage2.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(886, 517)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(110, 73)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.WarningLabel
        Me.LayoutControlItem11.Location = New System.Drawing.Point(443, 517)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 2)
        Me.LayoutControlItem11.Size = New System.Drawing.Size(439, 73)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ImportStatisticsDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 590)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ImportStatisticsDisplay"
        Me.Text = "IMPORT STATISTICS"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CONTACTvsSIMULATION.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorChoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarkerPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaNICrit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CICrit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EsNoIoCrit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IoCrit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoIoCrit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileNameExport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REFERENCEbw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChoiceLyneStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScaleFactorBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAddButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRemoveButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRemoveButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRemoveButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMarkerPnl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGCriterion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIocrit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINoIoCrit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICICrit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEsNoIoCrit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICaNICrit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGParameters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICaNI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEsNoIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINoIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIScaling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGPlotrange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
