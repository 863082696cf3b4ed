Partial Class MultiRunManagerForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MultiRunManagerForm))
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject33 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject34 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject35 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions10 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject40 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions11 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject41 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject42 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject43 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject44 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions12 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject45 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject46 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject47 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject48 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ProgressBarSim = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LabelSim = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelIo = New DevExpress.XtraEditors.LabelControl()
        Me.AntennaCHART = New DevExpress.XtraEditors.CheckButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.CardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.RemoveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.AddButton = New DevExpress.XtraEditors.SimpleButton()
        Me.RemoveAllButton = New DevExpress.XtraEditors.SimpleButton()
        Me.OKBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SectrumCHART = New DevExpress.XtraEditors.CheckButton()
        Me.MapCHART = New DevExpress.XtraEditors.CheckButton()
        Me.IoCHART = New DevExpress.XtraEditors.CheckButton()
        Me.CentreFrequency = New DevExpress.XtraEditors.TextEdit()
        Me.Bandwidth = New DevExpress.XtraEditors.TextEdit()
        Me.X1 = New DevExpress.XtraEditors.TextEdit()
        Me.Y1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New DevExpress.XtraEditors.TextEdit()
        Me.MarkerBtn1 = New DevExpress.XtraEditors.CheckButton()
        Me.Color1 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.Kind1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label2 = New DevExpress.XtraEditors.TextEdit()
        Me.X2 = New DevExpress.XtraEditors.TextEdit()
        Me.MarkerButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.Y2 = New DevExpress.XtraEditors.TextEdit()
        Me.Color2 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.Kin2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.AutoRangeBtn = New DevExpress.XtraEditors.CheckButton()
        Me.LabelMulti = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBarMulti = New DevExpress.XtraEditors.ProgressBarControl()
        Me.CONTACTvsSIMULATION = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.REFERENCEbw = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.IoModeFromFile = New DevExpress.XtraEditors.CheckButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGInput = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGOutput = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGIoChart = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIColor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIKind1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIKind4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILabel1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILabel2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIX2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMarker2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMarker1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIX1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGSpectrum = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIFrequency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGOnGoing = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIBarMulti = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMulti = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBarSim = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISim = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICancel = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ProgressBarSim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreFrequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bandwidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Color1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kind1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Color2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kin2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarMulti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTACTvsSIMULATION.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REFERENCEbw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGIoChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIKind1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIKind4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMarker2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMarker1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGSpectrum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGOnGoing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBarMulti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMulti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBarSim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICancel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ProgressBarSim)
        Me.LayoutControl1.Controls.Add(Me.LabelSim)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.LabelIo)
        Me.LayoutControl1.Controls.Add(Me.AntennaCHART)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.RemoveButton)
        Me.LayoutControl1.Controls.Add(Me.AddButton)
        Me.LayoutControl1.Controls.Add(Me.RemoveAllButton)
        Me.LayoutControl1.Controls.Add(Me.OKBtn)
        Me.LayoutControl1.Controls.Add(Me.CancelBtn)
        Me.LayoutControl1.Controls.Add(Me.SectrumCHART)
        Me.LayoutControl1.Controls.Add(Me.MapCHART)
        Me.LayoutControl1.Controls.Add(Me.IoCHART)
        Me.LayoutControl1.Controls.Add(Me.CentreFrequency)
        Me.LayoutControl1.Controls.Add(Me.Bandwidth)
        Me.LayoutControl1.Controls.Add(Me.X1)
        Me.LayoutControl1.Controls.Add(Me.Y1)
        Me.LayoutControl1.Controls.Add(Me.Label1)
        Me.LayoutControl1.Controls.Add(Me.MarkerBtn1)
        Me.LayoutControl1.Controls.Add(Me.Color1)
        Me.LayoutControl1.Controls.Add(Me.Kind1)
        Me.LayoutControl1.Controls.Add(Me.Label2)
        Me.LayoutControl1.Controls.Add(Me.X2)
        Me.LayoutControl1.Controls.Add(Me.MarkerButton2)
        Me.LayoutControl1.Controls.Add(Me.Y2)
        Me.LayoutControl1.Controls.Add(Me.Color2)
        Me.LayoutControl1.Controls.Add(Me.Kin2)
        Me.LayoutControl1.Controls.Add(Me.AutoRangeBtn)
        Me.LayoutControl1.Controls.Add(Me.LabelMulti)
        Me.LayoutControl1.Controls.Add(Me.ProgressBarMulti)
        Me.LayoutControl1.Controls.Add(Me.CONTACTvsSIMULATION)
        Me.LayoutControl1.Controls.Add(Me.REFERENCEbw)
        Me.LayoutControl1.Controls.Add(Me.IoModeFromFile)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LayoutControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(530, 467, 650, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(644, 545)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ProgressBarSim
        '
        Me.ProgressBarSim.Location = New System.Drawing.Point(133, 420)
        Me.ProgressBarSim.MaximumSize = New System.Drawing.Size(0, 6)
        Me.ProgressBarSim.MinimumSize = New System.Drawing.Size(0, 6)
        Me.ProgressBarSim.Name = "ProgressBarSim"
        Me.ProgressBarSim.Size = New System.Drawing.Size(380, 6)
        Me.ProgressBarSim.StyleController = Me.LayoutControl1
        Me.ProgressBarSim.TabIndex = 58
        '
        'LabelSim
        '
        Me.LabelSim.Appearance.Options.UseTextOptions = True
        Me.LabelSim.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelSim.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelSim.Location = New System.Drawing.Point(53, 398)
        Me.LabelSim.MaximumSize = New System.Drawing.Size(500, 0)
        Me.LabelSim.MinimumSize = New System.Drawing.Size(540, 20)
        Me.LabelSim.Name = "LabelSim"
        Me.LabelSim.Size = New System.Drawing.Size(540, 20)
        Me.LabelSim.StyleController = Me.LayoutControl1
        Me.LabelSim.TabIndex = 57
        Me.LabelSim.Text = "LabelControl4"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Location = New System.Drawing.Point(3, 222)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(616, 0)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(638, 15)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(638, 15)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 56
        Me.LabelControl3.Text = "AUTOMATIC OUTPUTS"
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
        Me.LabelControl2.Location = New System.Drawing.Point(463, 287)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(178, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(178, 15)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 55
        Me.LabelControl2.Text = "SPECTRUM CHART RANGE"
        '
        'LabelIo
        '
        Me.LabelIo.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelIo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelIo.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelIo.Appearance.Options.UseBackColor = True
        Me.LabelIo.Appearance.Options.UseFont = True
        Me.LabelIo.Appearance.Options.UseForeColor = True
        Me.LabelIo.Appearance.Options.UseTextOptions = True
        Me.LabelIo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelIo.Location = New System.Drawing.Point(3, 287)
        Me.LabelIo.MaximumSize = New System.Drawing.Size(352, 0)
        Me.LabelIo.MinimumSize = New System.Drawing.Size(352, 15)
        Me.LabelIo.Name = "LabelIo"
        Me.LabelIo.Size = New System.Drawing.Size(352, 15)
        Me.LabelIo.StyleController = Me.LayoutControl1
        Me.LabelIo.TabIndex = 54
        Me.LabelIo.Text = "IO CHART MARKERS"
        '
        'AntennaCHART
        '
        Me.AntennaCHART.Appearance.BackColor = System.Drawing.Color.White
        Me.AntennaCHART.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AntennaCHART.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AntennaCHART.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.AntennaCHART.Appearance.Options.UseBackColor = True
        Me.AntennaCHART.Appearance.Options.UseBorderColor = True
        Me.AntennaCHART.Appearance.Options.UseFont = True
        Me.AntennaCHART.Appearance.Options.UseForeColor = True
        Me.AntennaCHART.AppearanceHovered.BackColor = System.Drawing.Color.White
        Me.AntennaCHART.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AntennaCHART.AppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AntennaCHART.AppearanceHovered.Options.UseBackColor = True
        Me.AntennaCHART.AppearanceHovered.Options.UseBorderColor = True
        Me.AntennaCHART.AppearanceHovered.Options.UseForeColor = True
        Me.AntennaCHART.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AntennaCHART.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AntennaCHART.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.AntennaCHART.AppearancePressed.Options.UseBackColor = True
        Me.AntennaCHART.AppearancePressed.Options.UseBorderColor = True
        Me.AntennaCHART.AppearancePressed.Options.UseForeColor = True
        Me.AntennaCHART.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AntennaCHART.Location = New System.Drawing.Point(5, 239)
        Me.AntennaCHART.MaximumSize = New System.Drawing.Size(154, 40)
        Me.AntennaCHART.MinimumSize = New System.Drawing.Size(155, 40)
        Me.AntennaCHART.Name = "AntennaCHART"
        Me.AntennaCHART.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AntennaCHART.Size = New System.Drawing.Size(155, 40)
        Me.AntennaCHART.StyleController = Me.LayoutControl1
        Me.AntennaCHART.TabIndex = 8
        Me.AntennaCHART.Text = "ANTENNA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHART"
        '
        'GridControl1
        '
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.CardView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(563, 209)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CardView1})
        '
        'CardView1
        '
        Me.CardView1.ActiveFilterEnabled = False
        Me.CardView1.Appearance.Card.BackColor = System.Drawing.Color.White
        Me.CardView1.Appearance.Card.BorderColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.Card.Options.UseBackColor = True
        Me.CardView1.Appearance.Card.Options.UseBorderColor = True
        Me.CardView1.Appearance.CardCaption.BackColor = System.Drawing.Color.White
        Me.CardView1.Appearance.CardCaption.BorderColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.CardCaption.ForeColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.CardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.CardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.CardCaption.Options.UseForeColor = True
        Me.CardView1.Appearance.EmptySpace.BorderColor = System.Drawing.Color.White
        Me.CardView1.Appearance.EmptySpace.Options.UseBorderColor = True
        Me.CardView1.Appearance.FocusedCardCaption.BackColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.FocusedCardCaption.BorderColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.FocusedCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardView1.Appearance.FocusedCardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.FocusedCardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.FocusedCardCaption.Options.UseForeColor = True
        Me.CardView1.Appearance.HideSelectionCardCaption.BackColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.HideSelectionCardCaption.BorderColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.HideSelectionCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardView1.Appearance.HideSelectionCardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.HideSelectionCardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.HideSelectionCardCaption.Options.UseForeColor = True
        Me.CardView1.Appearance.SelectedCardCaption.BackColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.SelectedCardCaption.BorderColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.SelectedCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardView1.Appearance.SelectedCardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.SelectedCardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.SelectedCardCaption.Options.UseForeColor = True
        Me.CardView1.Appearance.ViewCaption.BackColor = System.Drawing.Color.White
        Me.CardView1.Appearance.ViewCaption.Options.UseBackColor = True
        Me.CardView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CardView1.CardCaptionFormat = "{0} | {1} "
        Me.CardView1.CardInterval = 4
        Me.CardView1.CardScrollButtonBorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CardView1.CardWidth = 550
        Me.CardView1.GridControl = Me.GridControl1
        Me.CardView1.MaximumCardColumns = 1
        Me.CardView1.Name = "CardView1"
        Me.CardView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.CardView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.CardView1.OptionsBehavior.Editable = False
        Me.CardView1.OptionsBehavior.ReadOnly = True
        Me.CardView1.OptionsView.ShowCardExpandButton = False
        Me.CardView1.OptionsView.ShowEmptyFields = False
        Me.CardView1.OptionsView.ShowFieldHints = False
        Me.CardView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.CardView1.OptionsView.ShowHorzScrollBar = False
        Me.CardView1.OptionsView.ShowLines = False
        Me.CardView1.OptionsView.ShowQuickCustomizeButton = False
        Me.CardView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'RemoveButton
        '
        Me.RemoveButton.AllowFocus = False
        Me.RemoveButton.Appearance.BackColor = System.Drawing.Color.White
        Me.RemoveButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RemoveButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveButton.Appearance.Options.UseBackColor = True
        Me.RemoveButton.Appearance.Options.UseBorderColor = True
        Me.RemoveButton.Appearance.Options.UseFont = True
        Me.RemoveButton.Appearance.Options.UseForeColor = True
        Me.RemoveButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.RemoveButton.AppearanceHovered.Options.UseBackColor = True
        Me.RemoveButton.AppearanceHovered.Options.UseBorderColor = True
        Me.RemoveButton.AppearanceHovered.Options.UseForeColor = True
        Me.RemoveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RemoveButton.ImageOptions.ImageUri.Uri = "Cancel;GrayScaled"
        Me.RemoveButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.RemoveButton.Location = New System.Drawing.Point(572, 76)
        Me.RemoveButton.MaximumSize = New System.Drawing.Size(80, 48)
        Me.RemoveButton.MinimumSize = New System.Drawing.Size(67, 67)
        Me.RemoveButton.Name = "RemoveButton"
        Me.RemoveButton.Size = New System.Drawing.Size(67, 67)
        Me.RemoveButton.StyleController = Me.LayoutControl1
        Me.RemoveButton.TabIndex = 5
        '
        'AddButton
        '
        Me.AddButton.AllowFocus = False
        Me.AddButton.Appearance.BackColor = System.Drawing.Color.White
        Me.AddButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AddButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddButton.Appearance.Options.UseBackColor = True
        Me.AddButton.Appearance.Options.UseBorderColor = True
        Me.AddButton.Appearance.Options.UseFont = True
        Me.AddButton.Appearance.Options.UseForeColor = True
        Me.AddButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AddButton.AppearanceHovered.Options.UseBackColor = True
        Me.AddButton.AppearanceHovered.Options.UseBorderColor = True
        Me.AddButton.AppearanceHovered.Options.UseForeColor = True
        Me.AddButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AddButton.ImageOptions.Image = CType(resources.GetObject("AddButton.ImageOptions.Image"), System.Drawing.Image)
        Me.AddButton.ImageOptions.ImageUri.Uri = "Open;GrayScaled"
        Me.AddButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.AddButton.Location = New System.Drawing.Point(572, 5)
        Me.AddButton.MaximumSize = New System.Drawing.Size(80, 48)
        Me.AddButton.MinimumSize = New System.Drawing.Size(67, 67)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(67, 67)
        Me.AddButton.StyleController = Me.LayoutControl1
        Me.AddButton.TabIndex = 7
        '
        'RemoveAllButton
        '
        Me.RemoveAllButton.AllowFocus = False
        Me.RemoveAllButton.Appearance.BackColor = System.Drawing.Color.White
        Me.RemoveAllButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RemoveAllButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllButton.Appearance.Options.UseBackColor = True
        Me.RemoveAllButton.Appearance.Options.UseBorderColor = True
        Me.RemoveAllButton.Appearance.Options.UseFont = True
        Me.RemoveAllButton.Appearance.Options.UseForeColor = True
        Me.RemoveAllButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.RemoveAllButton.AppearanceHovered.Options.UseBackColor = True
        Me.RemoveAllButton.AppearanceHovered.Options.UseBorderColor = True
        Me.RemoveAllButton.AppearanceHovered.Options.UseForeColor = True
        Me.RemoveAllButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RemoveAllButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.RemoveAllButton.ImageOptions.ImageUri.Uri = "Cancel;GrayScaled"
        Me.RemoveAllButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.RemoveAllButton.Location = New System.Drawing.Point(572, 147)
        Me.RemoveAllButton.MaximumSize = New System.Drawing.Size(48, 48)
        Me.RemoveAllButton.MinimumSize = New System.Drawing.Size(67, 67)
        Me.RemoveAllButton.Name = "RemoveAllButton"
        Me.RemoveAllButton.Size = New System.Drawing.Size(67, 67)
        Me.RemoveAllButton.StyleController = Me.LayoutControl1
        Me.RemoveAllButton.TabIndex = 1
        Me.RemoveAllButton.Text = "ALL"
        '
        'OKBtn
        '
        Me.OKBtn.AllowFocus = False
        Me.OKBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.OKBtn.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OKBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OKBtn.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OKBtn.Appearance.Options.UseBackColor = True
        Me.OKBtn.Appearance.Options.UseBorderColor = True
        Me.OKBtn.Appearance.Options.UseFont = True
        Me.OKBtn.Appearance.Options.UseForeColor = True
        Me.OKBtn.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OKBtn.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OKBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.OKBtn.AppearanceHovered.Options.UseBackColor = True
        Me.OKBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.OKBtn.AppearanceHovered.Options.UseForeColor = True
        Me.OKBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OKBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.OKBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.OKBtn.Location = New System.Drawing.Point(2, 495)
        Me.OKBtn.MaximumSize = New System.Drawing.Size(0, 48)
        Me.OKBtn.MinimumSize = New System.Drawing.Size(470, 48)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.Size = New System.Drawing.Size(472, 48)
        Me.OKBtn.StyleController = Me.LayoutControl1
        Me.OKBtn.TabIndex = 1
        Me.OKBtn.Text = "START MULTI SIMULATION"
        '
        'CancelBtn
        '
        Me.CancelBtn.AllowFocus = False
        Me.CancelBtn.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CancelBtn.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.CancelBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CancelBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.CancelBtn.Appearance.Options.UseBackColor = True
        Me.CancelBtn.Appearance.Options.UseBorderColor = True
        Me.CancelBtn.Appearance.Options.UseFont = True
        Me.CancelBtn.Appearance.Options.UseForeColor = True
        Me.CancelBtn.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelBtn.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CancelBtn.AppearanceHovered.Options.UseBackColor = True
        Me.CancelBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.CancelBtn.AppearanceHovered.Options.UseForeColor = True
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CancelBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CancelBtn.Location = New System.Drawing.Point(478, 495)
        Me.CancelBtn.MaximumSize = New System.Drawing.Size(164, 48)
        Me.CancelBtn.MinimumSize = New System.Drawing.Size(164, 48)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(164, 48)
        Me.CancelBtn.StyleController = Me.LayoutControl1
        Me.CancelBtn.TabIndex = 1
        Me.CancelBtn.Text = "GO BACK TO MAIN"
        '
        'SectrumCHART
        '
        Me.SectrumCHART.Appearance.BackColor = System.Drawing.Color.White
        Me.SectrumCHART.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SectrumCHART.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SectrumCHART.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.SectrumCHART.Appearance.Options.UseBackColor = True
        Me.SectrumCHART.Appearance.Options.UseBorderColor = True
        Me.SectrumCHART.Appearance.Options.UseFont = True
        Me.SectrumCHART.Appearance.Options.UseForeColor = True
        Me.SectrumCHART.AppearanceHovered.BackColor = System.Drawing.Color.White
        Me.SectrumCHART.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SectrumCHART.AppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SectrumCHART.AppearanceHovered.Options.UseBackColor = True
        Me.SectrumCHART.AppearanceHovered.Options.UseBorderColor = True
        Me.SectrumCHART.AppearanceHovered.Options.UseForeColor = True
        Me.SectrumCHART.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SectrumCHART.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SectrumCHART.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.SectrumCHART.AppearancePressed.Options.UseBackColor = True
        Me.SectrumCHART.AppearancePressed.Options.UseBorderColor = True
        Me.SectrumCHART.AppearancePressed.Options.UseForeColor = True
        Me.SectrumCHART.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SectrumCHART.Location = New System.Drawing.Point(482, 239)
        Me.SectrumCHART.MaximumSize = New System.Drawing.Size(154, 40)
        Me.SectrumCHART.MinimumSize = New System.Drawing.Size(157, 40)
        Me.SectrumCHART.Name = "SectrumCHART"
        Me.SectrumCHART.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.SectrumCHART.Size = New System.Drawing.Size(157, 40)
        Me.SectrumCHART.StyleController = Me.LayoutControl1
        Me.SectrumCHART.TabIndex = 8
        Me.SectrumCHART.Text = "SPECTRUM " & Global.Microsoft.VisualBasic.ChrW(10) & "CHART"
        '
        'MapCHART
        '
        Me.MapCHART.Appearance.BackColor = System.Drawing.Color.White
        Me.MapCHART.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MapCHART.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MapCHART.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.MapCHART.Appearance.Options.UseBackColor = True
        Me.MapCHART.Appearance.Options.UseBorderColor = True
        Me.MapCHART.Appearance.Options.UseFont = True
        Me.MapCHART.Appearance.Options.UseForeColor = True
        Me.MapCHART.AppearanceHovered.BackColor = System.Drawing.Color.White
        Me.MapCHART.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MapCHART.AppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MapCHART.AppearanceHovered.Options.UseBackColor = True
        Me.MapCHART.AppearanceHovered.Options.UseBorderColor = True
        Me.MapCHART.AppearanceHovered.Options.UseForeColor = True
        Me.MapCHART.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MapCHART.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MapCHART.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.MapCHART.AppearancePressed.Options.UseBackColor = True
        Me.MapCHART.AppearancePressed.Options.UseBorderColor = True
        Me.MapCHART.AppearancePressed.Options.UseForeColor = True
        Me.MapCHART.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MapCHART.Location = New System.Drawing.Point(164, 239)
        Me.MapCHART.MaximumSize = New System.Drawing.Size(154, 40)
        Me.MapCHART.MinimumSize = New System.Drawing.Size(155, 40)
        Me.MapCHART.Name = "MapCHART"
        Me.MapCHART.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapCHART.Size = New System.Drawing.Size(155, 40)
        Me.MapCHART.StyleController = Me.LayoutControl1
        Me.MapCHART.TabIndex = 8
        Me.MapCHART.Text = "MAP " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DISPLAY"
        '
        'IoCHART
        '
        Me.IoCHART.Appearance.BackColor = System.Drawing.Color.White
        Me.IoCHART.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoCHART.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.IoCHART.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.IoCHART.Appearance.Options.UseBackColor = True
        Me.IoCHART.Appearance.Options.UseBorderColor = True
        Me.IoCHART.Appearance.Options.UseFont = True
        Me.IoCHART.Appearance.Options.UseForeColor = True
        Me.IoCHART.AppearanceHovered.BackColor = System.Drawing.Color.White
        Me.IoCHART.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IoCHART.AppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IoCHART.AppearanceHovered.Options.UseBackColor = True
        Me.IoCHART.AppearanceHovered.Options.UseBorderColor = True
        Me.IoCHART.AppearanceHovered.Options.UseForeColor = True
        Me.IoCHART.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IoCHART.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IoCHART.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.IoCHART.AppearancePressed.Options.UseBackColor = True
        Me.IoCHART.AppearancePressed.Options.UseBorderColor = True
        Me.IoCHART.AppearancePressed.Options.UseForeColor = True
        Me.IoCHART.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IoCHART.Location = New System.Drawing.Point(323, 239)
        Me.IoCHART.MaximumSize = New System.Drawing.Size(154, 40)
        Me.IoCHART.MinimumSize = New System.Drawing.Size(155, 40)
        Me.IoCHART.Name = "IoCHART"
        Me.IoCHART.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.IoCHART.Size = New System.Drawing.Size(155, 40)
        Me.IoCHART.StyleController = Me.LayoutControl1
        Me.IoCHART.TabIndex = 8
        Me.IoCHART.Text = "IO " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHART"
        '
        'CentreFrequency
        '
        Me.CentreFrequency.Location = New System.Drawing.Point(465, 322)
        Me.CentreFrequency.MaximumSize = New System.Drawing.Size(120, 22)
        Me.CentreFrequency.MinimumSize = New System.Drawing.Size(100, 22)
        Me.CentreFrequency.Name = "CentreFrequency"
        Me.CentreFrequency.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CentreFrequency.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CentreFrequency.Properties.Appearance.Options.UseBorderColor = True
        Me.CentreFrequency.Properties.Appearance.Options.UseForeColor = True
        Me.CentreFrequency.Properties.Appearance.Options.UseTextOptions = True
        Me.CentreFrequency.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CentreFrequency.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.CentreFrequency.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.CentreFrequency.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.CentreFrequency.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.CentreFrequency.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.CentreFrequency.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.CentreFrequency.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CentreFrequency.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CentreFrequency.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CentreFrequency.Size = New System.Drawing.Size(100, 22)
        Me.CentreFrequency.StyleController = Me.LayoutControl1
        Me.CentreFrequency.TabIndex = 16
        '
        'Bandwidth
        '
        Me.Bandwidth.Location = New System.Drawing.Point(465, 366)
        Me.Bandwidth.MaximumSize = New System.Drawing.Size(100, 22)
        Me.Bandwidth.MinimumSize = New System.Drawing.Size(100, 22)
        Me.Bandwidth.Name = "Bandwidth"
        Me.Bandwidth.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Bandwidth.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Bandwidth.Properties.Appearance.Options.UseBorderColor = True
        Me.Bandwidth.Properties.Appearance.Options.UseForeColor = True
        Me.Bandwidth.Properties.Appearance.Options.UseTextOptions = True
        Me.Bandwidth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Bandwidth.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Bandwidth.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.Bandwidth.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.Bandwidth.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Bandwidth.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Bandwidth.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Bandwidth.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Bandwidth.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Bandwidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Bandwidth.Size = New System.Drawing.Size(100, 22)
        Me.Bandwidth.StyleController = Me.LayoutControl1
        Me.Bandwidth.TabIndex = 16
        '
        'X1
        '
        Me.X1.Location = New System.Drawing.Point(29, 322)
        Me.X1.MaximumSize = New System.Drawing.Size(50, 22)
        Me.X1.MinimumSize = New System.Drawing.Size(50, 22)
        Me.X1.Name = "X1"
        Me.X1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X1.Properties.Appearance.Options.UseBorderColor = True
        Me.X1.Properties.Appearance.Options.UseTextOptions = True
        Me.X1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.X1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.X1.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.X1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.X1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.X1.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.X1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.X1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.X1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X1.Size = New System.Drawing.Size(50, 22)
        Me.X1.StyleController = Me.LayoutControl1
        Me.X1.TabIndex = 50
        '
        'Y1
        '
        Me.Y1.Location = New System.Drawing.Point(83, 322)
        Me.Y1.MaximumSize = New System.Drawing.Size(50, 22)
        Me.Y1.MinimumSize = New System.Drawing.Size(50, 22)
        Me.Y1.Name = "Y1"
        Me.Y1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y1.Properties.Appearance.Options.UseBorderColor = True
        Me.Y1.Properties.Appearance.Options.UseTextOptions = True
        Me.Y1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Y1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Y1.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.Y1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.Y1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Y1.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Y1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Y1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Y1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Y1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y1.Size = New System.Drawing.Size(50, 22)
        Me.Y1.StyleController = Me.LayoutControl1
        Me.Y1.TabIndex = 50
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(137, 322)
        Me.Label1.MaximumSize = New System.Drawing.Size(100, 0)
        Me.Label1.MinimumSize = New System.Drawing.Size(100, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Label1.Properties.Appearance.Options.UseBorderColor = True
        Me.Label1.Properties.Appearance.Options.UseTextOptions = True
        Me.Label1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Label1.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.Label1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Label1.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Label1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Label1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Label1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Label1.Size = New System.Drawing.Size(100, 22)
        Me.Label1.StyleController = Me.LayoutControl1
        Me.Label1.TabIndex = 50
        '
        'MarkerBtn1
        '
        Me.MarkerBtn1.AllowFocus = False
        Me.MarkerBtn1.Appearance.BackColor = System.Drawing.Color.White
        Me.MarkerBtn1.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MarkerBtn1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MarkerBtn1.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.MarkerBtn1.Appearance.Options.UseBackColor = True
        Me.MarkerBtn1.Appearance.Options.UseBorderColor = True
        Me.MarkerBtn1.Appearance.Options.UseFont = True
        Me.MarkerBtn1.Appearance.Options.UseForeColor = True
        Me.MarkerBtn1.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.MarkerBtn1.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.MarkerBtn1.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.MarkerBtn1.AppearanceDisabled.Options.UseBackColor = True
        Me.MarkerBtn1.AppearanceDisabled.Options.UseBorderColor = True
        Me.MarkerBtn1.AppearanceDisabled.Options.UseForeColor = True
        Me.MarkerBtn1.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn1.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.MarkerBtn1.AppearanceHovered.Options.UseBackColor = True
        Me.MarkerBtn1.AppearanceHovered.Options.UseBorderColor = True
        Me.MarkerBtn1.AppearanceHovered.Options.UseForeColor = True
        Me.MarkerBtn1.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn1.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn1.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.MarkerBtn1.AppearancePressed.Options.UseBackColor = True
        Me.MarkerBtn1.AppearancePressed.Options.UseBorderColor = True
        Me.MarkerBtn1.AppearancePressed.Options.UseForeColor = True
        Me.MarkerBtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MarkerBtn1.Location = New System.Drawing.Point(5, 322)
        Me.MarkerBtn1.MaximumSize = New System.Drawing.Size(22, 22)
        Me.MarkerBtn1.MinimumSize = New System.Drawing.Size(22, 22)
        Me.MarkerBtn1.Name = "MarkerBtn1"
        Me.MarkerBtn1.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.MarkerBtn1.Size = New System.Drawing.Size(22, 22)
        Me.MarkerBtn1.StyleController = Me.LayoutControl1
        Me.MarkerBtn1.TabIndex = 51
        Me.MarkerBtn1.Text = "M"
        '
        'Color1
        '
        Me.Color1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Color1.EditValue = System.Drawing.Color.Empty
        Me.Color1.Location = New System.Drawing.Point(241, 322)
        Me.Color1.MaximumSize = New System.Drawing.Size(50, 22)
        Me.Color1.MinimumSize = New System.Drawing.Size(65, 22)
        Me.Color1.Name = "Color1"
        Me.Color1.Properties.AllowFocused = False
        Me.Color1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Color1.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Color1.Properties.Appearance.Options.UseBorderColor = True
        Me.Color1.Properties.Appearance.Options.UseForeColor = True
        Me.Color1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Color1.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.Color1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.Color1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Color1.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Color1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Color1.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.Color1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject25.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject25.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject25.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject25.Options.UseBackColor = True
        SerializableAppearanceObject25.Options.UseBorderColor = True
        SerializableAppearanceObject25.Options.UseForeColor = True
        SerializableAppearanceObject26.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject26.Options.UseBorderColor = True
        Me.Color1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.Color1.Size = New System.Drawing.Size(65, 22)
        Me.Color1.StyleController = Me.LayoutControl1
        Me.Color1.TabIndex = 44
        '
        'Kind1
        '
        Me.Kind1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kind1.Location = New System.Drawing.Point(310, 322)
        Me.Kind1.MaximumSize = New System.Drawing.Size(62, 0)
        Me.Kind1.MinimumSize = New System.Drawing.Size(62, 22)
        Me.Kind1.Name = "Kind1"
        Me.Kind1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Kind1.Properties.Appearance.Options.UseBorderColor = True
        Me.Kind1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Kind1.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.Kind1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.Kind1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Kind1.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Kind1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Kind1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject29.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject29.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject29.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject29.Options.UseBackColor = True
        SerializableAppearanceObject29.Options.UseBorderColor = True
        SerializableAppearanceObject29.Options.UseForeColor = True
        SerializableAppearanceObject30.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject30.Options.UseBorderColor = True
        Me.Kind1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.Kind1.Properties.Items.AddRange(New Object() {"Circle", "Square", "Cross", "Diamond", "Triangle"})
        Me.Kind1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Kind1.Size = New System.Drawing.Size(62, 22)
        Me.Kind1.StyleController = Me.LayoutControl1
        Me.Kind1.TabIndex = 53
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(137, 366)
        Me.Label2.MaximumSize = New System.Drawing.Size(100, 0)
        Me.Label2.MinimumSize = New System.Drawing.Size(100, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Label2.Properties.Appearance.Options.UseBorderColor = True
        Me.Label2.Properties.Appearance.Options.UseTextOptions = True
        Me.Label2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Label2.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.Label2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Label2.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Label2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Label2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Label2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Label2.Size = New System.Drawing.Size(100, 22)
        Me.Label2.StyleController = Me.LayoutControl1
        Me.Label2.TabIndex = 50
        '
        'X2
        '
        Me.X2.Location = New System.Drawing.Point(29, 366)
        Me.X2.MaximumSize = New System.Drawing.Size(50, 22)
        Me.X2.MinimumSize = New System.Drawing.Size(50, 22)
        Me.X2.Name = "X2"
        Me.X2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X2.Properties.Appearance.Options.UseBorderColor = True
        Me.X2.Properties.Appearance.Options.UseTextOptions = True
        Me.X2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.X2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.X2.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.X2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.X2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.X2.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.X2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.X2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.X2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X2.Size = New System.Drawing.Size(50, 22)
        Me.X2.StyleController = Me.LayoutControl1
        Me.X2.TabIndex = 50
        '
        'MarkerButton2
        '
        Me.MarkerButton2.AllowFocus = False
        Me.MarkerButton2.Appearance.BackColor = System.Drawing.Color.White
        Me.MarkerButton2.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MarkerButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MarkerButton2.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.MarkerButton2.Appearance.Options.UseBackColor = True
        Me.MarkerButton2.Appearance.Options.UseBorderColor = True
        Me.MarkerButton2.Appearance.Options.UseFont = True
        Me.MarkerButton2.Appearance.Options.UseForeColor = True
        Me.MarkerButton2.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.MarkerButton2.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.MarkerButton2.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.MarkerButton2.AppearanceDisabled.Options.UseBackColor = True
        Me.MarkerButton2.AppearanceDisabled.Options.UseBorderColor = True
        Me.MarkerButton2.AppearanceDisabled.Options.UseForeColor = True
        Me.MarkerButton2.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerButton2.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerButton2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.MarkerButton2.AppearanceHovered.Options.UseBackColor = True
        Me.MarkerButton2.AppearanceHovered.Options.UseBorderColor = True
        Me.MarkerButton2.AppearanceHovered.Options.UseForeColor = True
        Me.MarkerButton2.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerButton2.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerButton2.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.MarkerButton2.AppearancePressed.Options.UseBackColor = True
        Me.MarkerButton2.AppearancePressed.Options.UseBorderColor = True
        Me.MarkerButton2.AppearancePressed.Options.UseForeColor = True
        Me.MarkerButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MarkerButton2.Location = New System.Drawing.Point(5, 366)
        Me.MarkerButton2.MaximumSize = New System.Drawing.Size(22, 22)
        Me.MarkerButton2.MinimumSize = New System.Drawing.Size(22, 22)
        Me.MarkerButton2.Name = "MarkerButton2"
        Me.MarkerButton2.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.MarkerButton2.Size = New System.Drawing.Size(22, 22)
        Me.MarkerButton2.StyleController = Me.LayoutControl1
        Me.MarkerButton2.TabIndex = 51
        Me.MarkerButton2.Text = "M"
        '
        'Y2
        '
        Me.Y2.Location = New System.Drawing.Point(83, 366)
        Me.Y2.MaximumSize = New System.Drawing.Size(50, 22)
        Me.Y2.MinimumSize = New System.Drawing.Size(50, 22)
        Me.Y2.Name = "Y2"
        Me.Y2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y2.Properties.Appearance.Options.UseBorderColor = True
        Me.Y2.Properties.Appearance.Options.UseTextOptions = True
        Me.Y2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Y2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Y2.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.Y2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.Y2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Y2.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Y2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Y2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Y2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Y2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y2.Size = New System.Drawing.Size(50, 22)
        Me.Y2.StyleController = Me.LayoutControl1
        Me.Y2.TabIndex = 50
        '
        'Color2
        '
        Me.Color2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Color2.EditValue = System.Drawing.Color.Empty
        Me.Color2.Location = New System.Drawing.Point(241, 366)
        Me.Color2.MaximumSize = New System.Drawing.Size(50, 22)
        Me.Color2.MinimumSize = New System.Drawing.Size(65, 22)
        Me.Color2.Name = "Color2"
        Me.Color2.Properties.AllowFocused = False
        Me.Color2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Color2.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Color2.Properties.Appearance.Options.UseBorderColor = True
        Me.Color2.Properties.Appearance.Options.UseForeColor = True
        Me.Color2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Color2.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.Color2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.Color2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Color2.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Color2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Color2.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.Color2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject33.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject33.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject33.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject33.Options.UseBackColor = True
        SerializableAppearanceObject33.Options.UseBorderColor = True
        SerializableAppearanceObject33.Options.UseForeColor = True
        SerializableAppearanceObject34.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject34.Options.UseBorderColor = True
        Me.Color2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.Color2.Size = New System.Drawing.Size(65, 22)
        Me.Color2.StyleController = Me.LayoutControl1
        Me.Color2.TabIndex = 44
        '
        'Kin2
        '
        Me.Kin2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kin2.Location = New System.Drawing.Point(310, 366)
        Me.Kin2.MaximumSize = New System.Drawing.Size(62, 0)
        Me.Kin2.MinimumSize = New System.Drawing.Size(62, 22)
        Me.Kin2.Name = "Kin2"
        Me.Kin2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Kin2.Properties.Appearance.Options.UseBorderColor = True
        Me.Kin2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Kin2.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.Kin2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.Kin2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Kin2.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Kin2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Kin2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject37.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject37.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject37.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject37.Options.UseBackColor = True
        SerializableAppearanceObject37.Options.UseBorderColor = True
        SerializableAppearanceObject37.Options.UseForeColor = True
        SerializableAppearanceObject38.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject38.Options.UseBorderColor = True
        Me.Kin2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.Kin2.Properties.Items.AddRange(New Object() {"Circle", "Square", "Cross", "Diamond", "Triangle"})
        Me.Kin2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Kin2.Size = New System.Drawing.Size(62, 22)
        Me.Kin2.StyleController = Me.LayoutControl1
        Me.Kin2.TabIndex = 53
        '
        'AutoRangeBtn
        '
        Me.AutoRangeBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.AutoRangeBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AutoRangeBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AutoRangeBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.AutoRangeBtn.Appearance.Options.UseBackColor = True
        Me.AutoRangeBtn.Appearance.Options.UseBorderColor = True
        Me.AutoRangeBtn.Appearance.Options.UseFont = True
        Me.AutoRangeBtn.Appearance.Options.UseForeColor = True
        Me.AutoRangeBtn.AppearanceHovered.BackColor = System.Drawing.Color.White
        Me.AutoRangeBtn.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AutoRangeBtn.AppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AutoRangeBtn.AppearanceHovered.Options.UseBackColor = True
        Me.AutoRangeBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.AutoRangeBtn.AppearanceHovered.Options.UseForeColor = True
        Me.AutoRangeBtn.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AutoRangeBtn.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AutoRangeBtn.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.AutoRangeBtn.AppearancePressed.Options.UseBackColor = True
        Me.AutoRangeBtn.AppearancePressed.Options.UseBorderColor = True
        Me.AutoRangeBtn.AppearancePressed.Options.UseForeColor = True
        Me.AutoRangeBtn.Checked = True
        Me.AutoRangeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoRangeBtn.Location = New System.Drawing.Point(569, 304)
        Me.AutoRangeBtn.MinimumSize = New System.Drawing.Size(50, 84)
        Me.AutoRangeBtn.Name = "AutoRangeBtn"
        Me.AutoRangeBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoRangeBtn.Size = New System.Drawing.Size(70, 84)
        Me.AutoRangeBtn.StyleController = Me.LayoutControl1
        Me.AutoRangeBtn.TabIndex = 8
        Me.AutoRangeBtn.Text = "AUTO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RANGE"
        '
        'LabelMulti
        '
        Me.LabelMulti.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelMulti.Appearance.Options.UseFont = True
        Me.LabelMulti.Appearance.Options.UseTextOptions = True
        Me.LabelMulti.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelMulti.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelMulti.Location = New System.Drawing.Point(53, 441)
        Me.LabelMulti.MaximumSize = New System.Drawing.Size(500, 0)
        Me.LabelMulti.MinimumSize = New System.Drawing.Size(540, 20)
        Me.LabelMulti.Name = "LabelMulti"
        Me.LabelMulti.Size = New System.Drawing.Size(540, 20)
        Me.LabelMulti.StyleController = Me.LayoutControl1
        Me.LabelMulti.TabIndex = 57
        Me.LabelMulti.Text = "LabelControl4"
        '
        'ProgressBarMulti
        '
        Me.ProgressBarMulti.Location = New System.Drawing.Point(53, 463)
        Me.ProgressBarMulti.MaximumSize = New System.Drawing.Size(0, 10)
        Me.ProgressBarMulti.MinimumSize = New System.Drawing.Size(0, 10)
        Me.ProgressBarMulti.Name = "ProgressBarMulti"
        Me.ProgressBarMulti.Size = New System.Drawing.Size(540, 10)
        Me.ProgressBarMulti.StyleController = Me.LayoutControl1
        Me.ProgressBarMulti.TabIndex = 58
        '
        'CONTACTvsSIMULATION
        '
        Me.CONTACTvsSIMULATION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CONTACTvsSIMULATION.Location = New System.Drawing.Point(378, 323)
        Me.CONTACTvsSIMULATION.MaximumSize = New System.Drawing.Size(74, 22)
        Me.CONTACTvsSIMULATION.MinimumSize = New System.Drawing.Size(74, 22)
        Me.CONTACTvsSIMULATION.Name = "CONTACTvsSIMULATION"
        Me.CONTACTvsSIMULATION.Properties.AllowFocused = False
        Me.CONTACTvsSIMULATION.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CONTACTvsSIMULATION.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CONTACTvsSIMULATION.Properties.Appearance.Options.UseBackColor = True
        Me.CONTACTvsSIMULATION.Properties.Appearance.Options.UseBorderColor = True
        Me.CONTACTvsSIMULATION.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.CONTACTvsSIMULATION.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.CONTACTvsSIMULATION.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.CONTACTvsSIMULATION.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.CONTACTvsSIMULATION.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.CONTACTvsSIMULATION.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.CONTACTvsSIMULATION.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject41.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject41.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject41.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject41.Options.UseBackColor = True
        SerializableAppearanceObject41.Options.UseBorderColor = True
        SerializableAppearanceObject41.Options.UseForeColor = True
        Me.CONTACTvsSIMULATION.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions11, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject41, SerializableAppearanceObject42, SerializableAppearanceObject43, SerializableAppearanceObject44, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.CONTACTvsSIMULATION.Properties.Items.AddRange(New Object() {"SIMULATION", "CONTACT"})
        Me.CONTACTvsSIMULATION.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CONTACTvsSIMULATION.Size = New System.Drawing.Size(74, 22)
        Me.CONTACTvsSIMULATION.StyleController = Me.LayoutControl1
        Me.CONTACTvsSIMULATION.TabIndex = 53
        '
        'REFERENCEbw
        '
        Me.REFERENCEbw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.REFERENCEbw.Location = New System.Drawing.Point(378, 365)
        Me.REFERENCEbw.MaximumSize = New System.Drawing.Size(74, 22)
        Me.REFERENCEbw.MinimumSize = New System.Drawing.Size(74, 22)
        Me.REFERENCEbw.Name = "REFERENCEbw"
        Me.REFERENCEbw.Properties.AllowFocused = False
        Me.REFERENCEbw.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.REFERENCEbw.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.REFERENCEbw.Properties.Appearance.Options.UseBackColor = True
        Me.REFERENCEbw.Properties.Appearance.Options.UseBorderColor = True
        Me.REFERENCEbw.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.REFERENCEbw.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.REFERENCEbw.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.REFERENCEbw.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.REFERENCEbw.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.REFERENCEbw.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.REFERENCEbw.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject45.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject45.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject45.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject45.Options.UseBackColor = True
        SerializableAppearanceObject45.Options.UseBorderColor = True
        SerializableAppearanceObject45.Options.UseForeColor = True
        Me.REFERENCEbw.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions12, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject45, SerializableAppearanceObject46, SerializableAppearanceObject47, SerializableAppearanceObject48, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.REFERENCEbw.Properties.DropDownRows = 6
        Me.REFERENCEbw.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.REFERENCEbw.Size = New System.Drawing.Size(74, 22)
        Me.REFERENCEbw.StyleController = Me.LayoutControl1
        Me.REFERENCEbw.TabIndex = 52
        '
        'IoModeFromFile
        '
        Me.IoModeFromFile.Appearance.BackColor = System.Drawing.Color.White
        Me.IoModeFromFile.Appearance.BorderColor = System.Drawing.Color.White
        Me.IoModeFromFile.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.IoModeFromFile.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.IoModeFromFile.Appearance.Options.UseBackColor = True
        Me.IoModeFromFile.Appearance.Options.UseBorderColor = True
        Me.IoModeFromFile.Appearance.Options.UseFont = True
        Me.IoModeFromFile.Appearance.Options.UseForeColor = True
        Me.IoModeFromFile.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.IoModeFromFile.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.IoModeFromFile.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.IoModeFromFile.AppearanceHovered.Options.UseBackColor = True
        Me.IoModeFromFile.AppearanceHovered.Options.UseBorderColor = True
        Me.IoModeFromFile.AppearanceHovered.Options.UseForeColor = True
        Me.IoModeFromFile.AppearancePressed.BackColor = System.Drawing.Color.White
        Me.IoModeFromFile.AppearancePressed.BorderColor = System.Drawing.Color.White
        Me.IoModeFromFile.AppearancePressed.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.IoModeFromFile.AppearancePressed.Options.UseBackColor = True
        Me.IoModeFromFile.AppearancePressed.Options.UseBorderColor = True
        Me.IoModeFromFile.AppearancePressed.Options.UseForeColor = True
        Me.IoModeFromFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IoModeFromFile.Location = New System.Drawing.Point(355, 287)
        Me.IoModeFromFile.MaximumSize = New System.Drawing.Size(154, 15)
        Me.IoModeFromFile.MinimumSize = New System.Drawing.Size(100, 15)
        Me.IoModeFromFile.Name = "IoModeFromFile"
        Me.IoModeFromFile.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.IoModeFromFile.Size = New System.Drawing.Size(100, 15)
        Me.IoModeFromFile.StyleController = Me.LayoutControl1
        Me.IoModeFromFile.TabIndex = 8
        Me.IoModeFromFile.Text = "SWITCH MODE"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGInput, Me.LCGOutput, Me.EmptySpaceItem5, Me.LCGIoChart, Me.LCGSpectrum, Me.LCGOnGoing, Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(644, 545)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGInput
        '
        Me.LCGInput.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem1, Me.LCIClose1, Me.LCIClose5})
        Me.LCGInput.Location = New System.Drawing.Point(0, 0)
        Me.LCGInput.Name = "LCGInput"
        Me.LCGInput.OptionsItemText.TextToControlDistance = 5
        Me.LCGInput.Size = New System.Drawing.Size(644, 219)
        Me.LCGInput.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GridControl1
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(567, 213)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem7"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.AddButton
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(567, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(71, 71)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(71, 71)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(71, 71)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCIClose1
        '
        Me.LCIClose1.Control = Me.RemoveAllButton
        Me.LCIClose1.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose1.Location = New System.Drawing.Point(567, 142)
        Me.LCIClose1.MaxSize = New System.Drawing.Size(71, 71)
        Me.LCIClose1.MinSize = New System.Drawing.Size(71, 71)
        Me.LCIClose1.Name = "LCIClose1"
        Me.LCIClose1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose1.Size = New System.Drawing.Size(71, 71)
        Me.LCIClose1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIClose1.Text = "LayoutControlItem2"
        Me.LCIClose1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose1.TextVisible = False
        '
        'LCIClose5
        '
        Me.LCIClose5.Control = Me.RemoveButton
        Me.LCIClose5.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose5.Location = New System.Drawing.Point(567, 71)
        Me.LCIClose5.MaxSize = New System.Drawing.Size(71, 71)
        Me.LCIClose5.MinSize = New System.Drawing.Size(71, 71)
        Me.LCIClose5.Name = "LCIClose5"
        Me.LCIClose5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose5.Size = New System.Drawing.Size(71, 71)
        Me.LCIClose5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIClose5.Text = "LayoutControlItem2"
        Me.LCIClose5.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose5.TextVisible = False
        '
        'LCGOutput
        '
        Me.LCGOutput.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem5, Me.LayoutControlItem8, Me.LayoutControlItem6, Me.LayoutControlItem14})
        Me.LCGOutput.Location = New System.Drawing.Point(0, 219)
        Me.LCGOutput.Name = "LCGOutput"
        Me.LCGOutput.OptionsItemText.TextToControlDistance = 5
        Me.LCGOutput.Size = New System.Drawing.Size(644, 65)
        Me.LCGOutput.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.MapCHART
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(159, 15)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(159, 44)
        Me.LayoutControlItem7.Text = "LayoutControlItem5"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.AntennaCHART
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 15)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(159, 44)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.IoCHART
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(318, 15)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(159, 44)
        Me.LayoutControlItem8.Text = "LayoutControlItem5"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.SectrumCHART
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(477, 15)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(161, 44)
        Me.LayoutControlItem6.Text = "LayoutControlItem5"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.LabelControl3
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem14.Size = New System.Drawing.Size(638, 15)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(458, 284)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(1, 1)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(2, 109)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGIoChart
        '
        Me.LCGIoChart.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGIoChart.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGIoChart.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIColor2, Me.LCIKind1, Me.LCIKind4, Me.LCIColor1, Me.LCILabel1, Me.LCILabel2, Me.LCIY2, Me.LCIY1, Me.LCIX2, Me.LCIMarker2, Me.LCIMarker1, Me.LCIX1, Me.LayoutControlItem11, Me.EmptySpaceItem3, Me.LayoutControlGroup3, Me.LayoutControlItem10})
        Me.LCGIoChart.Location = New System.Drawing.Point(0, 284)
        Me.LCGIoChart.Name = "LCGIoChart"
        Me.LCGIoChart.OptionsItemText.TextToControlDistance = 5
        Me.LCGIoChart.Size = New System.Drawing.Size(458, 109)
        Me.LCGIoChart.TextVisible = False
        '
        'LCIColor2
        '
        Me.LCIColor2.Control = Me.Color2
        Me.LCIColor2.CustomizationFormText = "LayoutControlItem6"
        Me.LCIColor2.Location = New System.Drawing.Point(236, 59)
        Me.LCIColor2.MaxSize = New System.Drawing.Size(69, 44)
        Me.LCIColor2.MinSize = New System.Drawing.Size(69, 44)
        Me.LCIColor2.Name = "LCIColor2"
        Me.LCIColor2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIColor2.Size = New System.Drawing.Size(69, 44)
        Me.LCIColor2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColor2.Text = "Color"
        Me.LCIColor2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIColor2.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCIKind1
        '
        Me.LCIKind1.Control = Me.Kind1
        Me.LCIKind1.CustomizationFormText = " Shape"
        Me.LCIKind1.Location = New System.Drawing.Point(305, 15)
        Me.LCIKind1.MaxSize = New System.Drawing.Size(64, 44)
        Me.LCIKind1.MinSize = New System.Drawing.Size(64, 44)
        Me.LCIKind1.Name = "LCIKind1"
        Me.LCIKind1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIKind1.Size = New System.Drawing.Size(66, 44)
        Me.LCIKind1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIKind1.Text = " Shape"
        Me.LCIKind1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIKind1.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCIKind4
        '
        Me.LCIKind4.Control = Me.Kin2
        Me.LCIKind4.CustomizationFormText = " Shape"
        Me.LCIKind4.Location = New System.Drawing.Point(305, 59)
        Me.LCIKind4.MaxSize = New System.Drawing.Size(66, 44)
        Me.LCIKind4.MinSize = New System.Drawing.Size(66, 44)
        Me.LCIKind4.Name = "LCIKind4"
        Me.LCIKind4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIKind4.Size = New System.Drawing.Size(66, 44)
        Me.LCIKind4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIKind4.Text = " Shape"
        Me.LCIKind4.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIKind4.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCIColor1
        '
        Me.LCIColor1.Control = Me.Color1
        Me.LCIColor1.CustomizationFormText = "LayoutControlItem6"
        Me.LCIColor1.Location = New System.Drawing.Point(236, 15)
        Me.LCIColor1.MaxSize = New System.Drawing.Size(69, 44)
        Me.LCIColor1.MinSize = New System.Drawing.Size(69, 44)
        Me.LCIColor1.Name = "LCIColor1"
        Me.LCIColor1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIColor1.Size = New System.Drawing.Size(69, 44)
        Me.LCIColor1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColor1.Text = "Color"
        Me.LCIColor1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIColor1.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCILabel1
        '
        Me.LCILabel1.Control = Me.Label1
        Me.LCILabel1.CustomizationFormText = "LayoutControlItem10"
        Me.LCILabel1.Location = New System.Drawing.Point(132, 15)
        Me.LCILabel1.MaxSize = New System.Drawing.Size(104, 44)
        Me.LCILabel1.MinSize = New System.Drawing.Size(104, 44)
        Me.LCILabel1.Name = "LCILabel1"
        Me.LCILabel1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILabel1.Size = New System.Drawing.Size(104, 44)
        Me.LCILabel1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILabel1.Text = "Label"
        Me.LCILabel1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILabel1.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCILabel2
        '
        Me.LCILabel2.Control = Me.Label2
        Me.LCILabel2.CustomizationFormText = "LayoutControlItem10"
        Me.LCILabel2.Location = New System.Drawing.Point(132, 59)
        Me.LCILabel2.MaxSize = New System.Drawing.Size(104, 44)
        Me.LCILabel2.MinSize = New System.Drawing.Size(104, 44)
        Me.LCILabel2.Name = "LCILabel2"
        Me.LCILabel2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILabel2.Size = New System.Drawing.Size(104, 44)
        Me.LCILabel2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILabel2.Text = "Label"
        Me.LCILabel2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILabel2.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCIY2
        '
        Me.LCIY2.Control = Me.Y2
        Me.LCIY2.CustomizationFormText = "LayoutControlItem10"
        Me.LCIY2.Location = New System.Drawing.Point(78, 59)
        Me.LCIY2.MaxSize = New System.Drawing.Size(54, 44)
        Me.LCIY2.MinSize = New System.Drawing.Size(54, 44)
        Me.LCIY2.Name = "LCIY2"
        Me.LCIY2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIY2.Size = New System.Drawing.Size(54, 44)
        Me.LCIY2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIY2.Text = "Y"
        Me.LCIY2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIY2.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCIY1
        '
        Me.LCIY1.Control = Me.Y1
        Me.LCIY1.CustomizationFormText = "LayoutControlItem10"
        Me.LCIY1.Location = New System.Drawing.Point(78, 15)
        Me.LCIY1.MaxSize = New System.Drawing.Size(54, 44)
        Me.LCIY1.MinSize = New System.Drawing.Size(54, 44)
        Me.LCIY1.Name = "LCIY1"
        Me.LCIY1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIY1.Size = New System.Drawing.Size(54, 44)
        Me.LCIY1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIY1.Text = "Y"
        Me.LCIY1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIY1.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCIX2
        '
        Me.LCIX2.Control = Me.X2
        Me.LCIX2.CustomizationFormText = "LayoutControlItem10"
        Me.LCIX2.Location = New System.Drawing.Point(24, 59)
        Me.LCIX2.MaxSize = New System.Drawing.Size(54, 44)
        Me.LCIX2.MinSize = New System.Drawing.Size(54, 44)
        Me.LCIX2.Name = "LCIX2"
        Me.LCIX2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIX2.Size = New System.Drawing.Size(54, 44)
        Me.LCIX2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIX2.Text = "X"
        Me.LCIX2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIX2.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCIMarker2
        '
        Me.LCIMarker2.Control = Me.MarkerButton2
        Me.LCIMarker2.CustomizationFormText = " "
        Me.LCIMarker2.Location = New System.Drawing.Point(0, 59)
        Me.LCIMarker2.MaxSize = New System.Drawing.Size(24, 44)
        Me.LCIMarker2.MinSize = New System.Drawing.Size(24, 44)
        Me.LCIMarker2.Name = "LCIMarker2"
        Me.LCIMarker2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 2, 2)
        Me.LCIMarker2.Size = New System.Drawing.Size(24, 44)
        Me.LCIMarker2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMarker2.Text = " "
        Me.LCIMarker2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMarker2.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCIMarker1
        '
        Me.LCIMarker1.Control = Me.MarkerBtn1
        Me.LCIMarker1.CustomizationFormText = " "
        Me.LCIMarker1.Location = New System.Drawing.Point(0, 15)
        Me.LCIMarker1.MaxSize = New System.Drawing.Size(24, 44)
        Me.LCIMarker1.MinSize = New System.Drawing.Size(24, 44)
        Me.LCIMarker1.Name = "LCIMarker1"
        Me.LCIMarker1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 2, 2)
        Me.LCIMarker1.Size = New System.Drawing.Size(24, 44)
        Me.LCIMarker1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMarker1.Text = " "
        Me.LCIMarker1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMarker1.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCIX1
        '
        Me.LCIX1.Control = Me.X1
        Me.LCIX1.CustomizationFormText = "LayoutControlItem10"
        Me.LCIX1.Location = New System.Drawing.Point(24, 15)
        Me.LCIX1.MaxSize = New System.Drawing.Size(54, 44)
        Me.LCIX1.MinSize = New System.Drawing.Size(54, 44)
        Me.LCIX1.Name = "LCIX1"
        Me.LCIX1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIX1.Size = New System.Drawing.Size(54, 44)
        Me.LCIX1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIX1.Text = "X"
        Me.LCIX1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIX1.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.LabelIo
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem11.Size = New System.Drawing.Size(352, 15)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(371, 15)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(1, 88)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem9})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(372, 15)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(80, 88)
        Me.LayoutControlGroup3.Spacing = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.CONTACTvsSIMULATION
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(76, 40)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(76, 42)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "CT or ST"
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.REFERENCEbw
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 42)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(76, 40)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(76, 42)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.Text = "Ref. BW"
        Me.LayoutControlItem9.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.IoModeFromFile
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(352, 0)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(100, 15)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(100, 15)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.Text = "LayoutControlItem5"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LCGSpectrum
        '
        Me.LCGSpectrum.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGSpectrum.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGSpectrum.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIFrequency, Me.LCIBW, Me.LayoutControlItem12, Me.LayoutControlItem13})
        Me.LCGSpectrum.Location = New System.Drawing.Point(460, 284)
        Me.LCGSpectrum.Name = "LCGSpectrum"
        Me.LCGSpectrum.OptionsItemText.TextToControlDistance = 5
        Me.LCGSpectrum.Size = New System.Drawing.Size(184, 109)
        Me.LCGSpectrum.TextVisible = False
        '
        'LCIFrequency
        '
        Me.LCIFrequency.Control = Me.CentreFrequency
        Me.LCIFrequency.CustomizationFormText = "LayoutControlItem14"
        Me.LCIFrequency.Location = New System.Drawing.Point(0, 15)
        Me.LCIFrequency.MaxSize = New System.Drawing.Size(104, 44)
        Me.LCIFrequency.MinSize = New System.Drawing.Size(104, 44)
        Me.LCIFrequency.Name = "LCIFrequency"
        Me.LCIFrequency.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIFrequency.Size = New System.Drawing.Size(104, 44)
        Me.LCIFrequency.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIFrequency.Text = "Central Freq. [GHz]"
        Me.LCIFrequency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIFrequency.TextSize = New System.Drawing.Size(94, 13)
        '
        'LCIBW
        '
        Me.LCIBW.Control = Me.Bandwidth
        Me.LCIBW.CustomizationFormText = "LayoutControlItem14"
        Me.LCIBW.Location = New System.Drawing.Point(0, 59)
        Me.LCIBW.MaxSize = New System.Drawing.Size(104, 44)
        Me.LCIBW.MinSize = New System.Drawing.Size(104, 44)
        Me.LCIBW.Name = "LCIBW"
        Me.LCIBW.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIBW.Size = New System.Drawing.Size(104, 44)
        Me.LCIBW.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIBW.Text = "Display BW [MHz]"
        Me.LCIBW.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIBW.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.AutoRangeBtn
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(104, 15)
        Me.LayoutControlItem12.MaxSize = New System.Drawing.Size(74, 88)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(74, 88)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem12.Size = New System.Drawing.Size(74, 88)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.Text = "LayoutControlItem5"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.LabelControl2
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem13.Size = New System.Drawing.Size(178, 15)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LCGOnGoing
        '
        Me.LCGOnGoing.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIBarMulti, Me.LCIMulti, Me.LCIBarSim, Me.LCISim, Me.EmptySpaceItem1, Me.EmptySpaceItem2})
        Me.LCGOnGoing.Location = New System.Drawing.Point(0, 393)
        Me.LCGOnGoing.Name = "LCGOnGoing"
        Me.LCGOnGoing.OptionsItemText.TextToControlDistance = 5
        Me.LCGOnGoing.Size = New System.Drawing.Size(644, 100)
        Me.LCGOnGoing.TextVisible = False
        Me.LCGOnGoing.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LCIBarMulti
        '
        Me.LCIBarMulti.Control = Me.ProgressBarMulti
        Me.LCIBarMulti.CustomizationFormText = "LayoutControlItem9"
        Me.LCIBarMulti.Location = New System.Drawing.Point(50, 65)
        Me.LCIBarMulti.Name = "LCIBarMulti"
        Me.LCIBarMulti.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 10)
        Me.LCIBarMulti.Size = New System.Drawing.Size(540, 29)
        Me.LCIBarMulti.Text = "LayoutControlItem9"
        Me.LCIBarMulti.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBarMulti.TextVisible = False
        '
        'LCIMulti
        '
        Me.LCIMulti.Control = Me.LabelMulti
        Me.LCIMulti.CustomizationFormText = "LayoutControlItem4"
        Me.LCIMulti.Location = New System.Drawing.Point(50, 43)
        Me.LCIMulti.Name = "LCIMulti"
        Me.LCIMulti.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 0)
        Me.LCIMulti.Size = New System.Drawing.Size(540, 22)
        Me.LCIMulti.Text = "LayoutControlItem4"
        Me.LCIMulti.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMulti.TextVisible = False
        '
        'LCIBarSim
        '
        Me.LCIBarSim.Control = Me.ProgressBarSim
        Me.LCIBarSim.Location = New System.Drawing.Point(50, 22)
        Me.LCIBarSim.Name = "LCIBarSim"
        Me.LCIBarSim.Padding = New DevExpress.XtraLayout.Utils.Padding(80, 80, 2, 10)
        Me.LCIBarSim.Size = New System.Drawing.Size(540, 21)
        Me.LCIBarSim.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBarSim.TextVisible = False
        '
        'LCISim
        '
        Me.LCISim.Control = Me.LabelSim
        Me.LCISim.Location = New System.Drawing.Point(50, 0)
        Me.LCISim.Name = "LCISim"
        Me.LCISim.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 0)
        Me.LCISim.Size = New System.Drawing.Size(540, 22)
        Me.LCISim.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISim.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(590, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(48, 94)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(50, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(50, 30)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(50, 94)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LCICancel})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 493)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(644, 52)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.OKBtn
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(476, 52)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCICancel
        '
        Me.LCICancel.Control = Me.CancelBtn
        Me.LCICancel.CustomizationFormText = "LayoutControlItem1"
        Me.LCICancel.Location = New System.Drawing.Point(476, 0)
        Me.LCICancel.MaxSize = New System.Drawing.Size(168, 52)
        Me.LCICancel.MinSize = New System.Drawing.Size(168, 52)
        Me.LCICancel.Name = "LCICancel"
        Me.LCICancel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICancel.Size = New System.Drawing.Size(168, 52)
        Me.LCICancel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICancel.Text = "LayoutControlItem1"
        Me.LCICancel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICancel.TextVisible = False
        '
        'MultiRunManagerForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(644, 545)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("MultiRunManagerForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(660, 47)
        Me.Name = "MultiRunManagerForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "MULTI RUN MANAGER"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ProgressBarSim.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreFrequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bandwidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Color1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kind1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Color2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kin2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarMulti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTACTvsSIMULATION.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REFERENCEbw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGOutput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGIoChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIKind1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIKind4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMarker2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMarker1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGSpectrum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGOnGoing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBarMulti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMulti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBarSim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICancel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
