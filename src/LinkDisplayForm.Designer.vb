Partial Class LinkDisplayForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.InfoLabelVictim = New DevExpress.XtraEditors.LabelControl()
        Me.InfoValueVictim = New DevExpress.XtraEditors.LabelControl()
        Me.LinkBudgetLabelV = New DevExpress.XtraEditors.LabelControl()
        Me.VictimLinkBudget = New DevExpress.XtraEditors.LabelControl()
        Me.InterfererLinkBudget = New DevExpress.XtraEditors.LabelControl()
        Me.InfoValueInterferer = New DevExpress.XtraEditors.LabelControl()
        Me.InterferenceLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnNoIo = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnCI = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnEsNoIo = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnCaNI = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnID = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnLatitude = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnX = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnY = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnZ = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnLongitude = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnAltitude = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GeomLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGLinkBudgetVictim = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILinkBudgetVLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVictimLinkBudget = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInterfererLinkBudget = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGInfoVictim = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIInfoLabelVictim = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInfoValueVictim = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInfoValueInterferer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGInterference = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIInterferenceLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINoIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEsNoIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICaNI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGGeometry = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIColumnID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIgeometry5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIgeometry1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIgeometry2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIgeometry3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIgeometry4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIgeometry6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColumnGeomLabel = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGLinkBudgetVictim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILinkBudgetVLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVictimLinkBudget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterfererLinkBudget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGInfoVictim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInfoLabelVictim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInfoValueVictim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInfoValueInterferer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGInterference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterferenceLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINoIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEsNoIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICaNI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGGeometry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColumnID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIgeometry5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIgeometry1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIgeometry2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIgeometry3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIgeometry4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIgeometry6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColumnGeomLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.InfoLabelVictim)
        Me.LayoutControl1.Controls.Add(Me.InfoValueVictim)
        Me.LayoutControl1.Controls.Add(Me.LinkBudgetLabelV)
        Me.LayoutControl1.Controls.Add(Me.VictimLinkBudget)
        Me.LayoutControl1.Controls.Add(Me.InterfererLinkBudget)
        Me.LayoutControl1.Controls.Add(Me.InfoValueInterferer)
        Me.LayoutControl1.Controls.Add(Me.InterferenceLabel)
        Me.LayoutControl1.Controls.Add(Me.ColumnNoIo)
        Me.LayoutControl1.Controls.Add(Me.ColumnCI)
        Me.LayoutControl1.Controls.Add(Me.ColumnEsNoIo)
        Me.LayoutControl1.Controls.Add(Me.ColumnCaNI)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.LabelControl4)
        Me.LayoutControl1.Controls.Add(Me.ColumnID)
        Me.LayoutControl1.Controls.Add(Me.ColumnLatitude)
        Me.LayoutControl1.Controls.Add(Me.ColumnX)
        Me.LayoutControl1.Controls.Add(Me.ColumnY)
        Me.LayoutControl1.Controls.Add(Me.ColumnZ)
        Me.LayoutControl1.Controls.Add(Me.ColumnLongitude)
        Me.LayoutControl1.Controls.Add(Me.ColumnAltitude)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.GeomLabel)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(300, 231, 650, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1004, 485)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'InfoLabelVictim
        '
        Me.InfoLabelVictim.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InfoLabelVictim.Appearance.Options.UseForeColor = True
        Me.InfoLabelVictim.Appearance.Options.UseTextOptions = True
        Me.InfoLabelVictim.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.InfoLabelVictim.Location = New System.Drawing.Point(541, 134)
        Me.InfoLabelVictim.MaximumSize = New System.Drawing.Size(160, 180)
        Me.InfoLabelVictim.MinimumSize = New System.Drawing.Size(160, 180)
        Me.InfoLabelVictim.Name = "InfoLabelVictim"
        Me.InfoLabelVictim.Size = New System.Drawing.Size(160, 180)
        Me.InfoLabelVictim.StyleController = Me.LayoutControl1
        Me.InfoLabelVictim.TabIndex = 4
        Me.InfoLabelVictim.Text = "Column0"
        '
        'InfoValueVictim
        '
        Me.InfoValueVictim.Appearance.Options.UseTextOptions = True
        Me.InfoValueVictim.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.InfoValueVictim.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.InfoValueVictim.Location = New System.Drawing.Point(705, 134)
        Me.InfoValueVictim.MaximumSize = New System.Drawing.Size(140, 180)
        Me.InfoValueVictim.MinimumSize = New System.Drawing.Size(140, 180)
        Me.InfoValueVictim.Name = "InfoValueVictim"
        Me.InfoValueVictim.Size = New System.Drawing.Size(140, 180)
        Me.InfoValueVictim.StyleController = Me.LayoutControl1
        Me.InfoValueVictim.TabIndex = 4
        Me.InfoValueVictim.Text = "Value"
        '
        'LinkBudgetLabelV
        '
        Me.LinkBudgetLabelV.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LinkBudgetLabelV.Appearance.Options.UseForeColor = True
        Me.LinkBudgetLabelV.Appearance.Options.UseTextOptions = True
        Me.LinkBudgetLabelV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LinkBudgetLabelV.Location = New System.Drawing.Point(3, 134)
        Me.LinkBudgetLabelV.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.LinkBudgetLabelV.MaximumSize = New System.Drawing.Size(180, 202)
        Me.LinkBudgetLabelV.MinimumSize = New System.Drawing.Size(180, 202)
        Me.LinkBudgetLabelV.Name = "LinkBudgetLabelV"
        Me.LinkBudgetLabelV.Size = New System.Drawing.Size(180, 202)
        Me.LinkBudgetLabelV.StyleController = Me.LayoutControl1
        Me.LinkBudgetLabelV.TabIndex = 4
        Me.LinkBudgetLabelV.Text = " Transmitter Power Level:"
        '
        'VictimLinkBudget
        '
        Me.VictimLinkBudget.Appearance.Options.UseTextOptions = True
        Me.VictimLinkBudget.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.VictimLinkBudget.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.VictimLinkBudget.Location = New System.Drawing.Point(187, 134)
        Me.VictimLinkBudget.MaximumSize = New System.Drawing.Size(170, 202)
        Me.VictimLinkBudget.MinimumSize = New System.Drawing.Size(170, 202)
        Me.VictimLinkBudget.Name = "VictimLinkBudget"
        Me.VictimLinkBudget.Size = New System.Drawing.Size(170, 202)
        Me.VictimLinkBudget.StyleController = Me.LayoutControl1
        Me.VictimLinkBudget.TabIndex = 4
        '
        'InterfererLinkBudget
        '
        Me.InterfererLinkBudget.AllowHtmlString = True
        Me.InterfererLinkBudget.Appearance.Options.UseTextOptions = True
        Me.InterfererLinkBudget.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.InterfererLinkBudget.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.InterfererLinkBudget.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.InterfererLinkBudget.Location = New System.Drawing.Point(361, 134)
        Me.InterfererLinkBudget.MaximumSize = New System.Drawing.Size(170, 202)
        Me.InterfererLinkBudget.MinimumSize = New System.Drawing.Size(170, 202)
        Me.InterfererLinkBudget.Name = "InterfererLinkBudget"
        Me.InterfererLinkBudget.Size = New System.Drawing.Size(170, 202)
        Me.InterfererLinkBudget.StyleController = Me.LayoutControl1
        Me.InterfererLinkBudget.TabIndex = 4
        '
        'InfoValueInterferer
        '
        Me.InfoValueInterferer.Appearance.Options.UseTextOptions = True
        Me.InfoValueInterferer.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.InfoValueInterferer.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.InfoValueInterferer.Location = New System.Drawing.Point(849, 134)
        Me.InfoValueInterferer.MaximumSize = New System.Drawing.Size(140, 180)
        Me.InfoValueInterferer.MinimumSize = New System.Drawing.Size(140, 180)
        Me.InfoValueInterferer.Name = "InfoValueInterferer"
        Me.InfoValueInterferer.Size = New System.Drawing.Size(140, 180)
        Me.InfoValueInterferer.StyleController = Me.LayoutControl1
        Me.InfoValueInterferer.TabIndex = 4
        Me.InfoValueInterferer.Text = "Value"
        '
        'InterferenceLabel
        '
        Me.InterferenceLabel.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterferenceLabel.Appearance.Options.UseForeColor = True
        Me.InterferenceLabel.Location = New System.Drawing.Point(263, 384)
        Me.InterferenceLabel.MaximumSize = New System.Drawing.Size(140, 98)
        Me.InterferenceLabel.MinimumSize = New System.Drawing.Size(140, 0)
        Me.InterferenceLabel.Name = "InterferenceLabel"
        Me.InterferenceLabel.Size = New System.Drawing.Size(140, 98)
        Me.InterferenceLabel.StyleController = Me.LayoutControl1
        Me.InterferenceLabel.TabIndex = 4
        Me.InterferenceLabel.Text = " Objective Criterion:"
        '
        'ColumnNoIo
        '
        Me.ColumnNoIo.AllowHtmlString = True
        Me.ColumnNoIo.Appearance.Options.UseTextOptions = True
        Me.ColumnNoIo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColumnNoIo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ColumnNoIo.Location = New System.Drawing.Point(407, 384)
        Me.ColumnNoIo.MaximumSize = New System.Drawing.Size(60, 98)
        Me.ColumnNoIo.MinimumSize = New System.Drawing.Size(80, 98)
        Me.ColumnNoIo.Name = "ColumnNoIo"
        Me.ColumnNoIo.Size = New System.Drawing.Size(80, 98)
        Me.ColumnNoIo.StyleController = Me.LayoutControl1
        Me.ColumnNoIo.TabIndex = 4
        Me.ColumnNoIo.Text = "NICrit"
        '
        'ColumnCI
        '
        Me.ColumnCI.AllowHtmlString = True
        Me.ColumnCI.Appearance.Options.UseTextOptions = True
        Me.ColumnCI.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColumnCI.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ColumnCI.Location = New System.Drawing.Point(491, 384)
        Me.ColumnCI.MaximumSize = New System.Drawing.Size(60, 98)
        Me.ColumnCI.MinimumSize = New System.Drawing.Size(80, 98)
        Me.ColumnCI.Name = "ColumnCI"
        Me.ColumnCI.Size = New System.Drawing.Size(80, 98)
        Me.ColumnCI.StyleController = Me.LayoutControl1
        Me.ColumnCI.TabIndex = 4
        Me.ColumnCI.Text = "CICrit"
        '
        'ColumnEsNoIo
        '
        Me.ColumnEsNoIo.AllowHtmlString = True
        Me.ColumnEsNoIo.Appearance.Options.UseTextOptions = True
        Me.ColumnEsNoIo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColumnEsNoIo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ColumnEsNoIo.Location = New System.Drawing.Point(575, 384)
        Me.ColumnEsNoIo.MaximumSize = New System.Drawing.Size(60, 98)
        Me.ColumnEsNoIo.MinimumSize = New System.Drawing.Size(80, 98)
        Me.ColumnEsNoIo.Name = "ColumnEsNoIo"
        Me.ColumnEsNoIo.Size = New System.Drawing.Size(80, 98)
        Me.ColumnEsNoIo.StyleController = Me.LayoutControl1
        Me.ColumnEsNoIo.TabIndex = 4
        Me.ColumnEsNoIo.Text = "ESNICrit"
        '
        'ColumnCaNI
        '
        Me.ColumnCaNI.AllowHtmlString = True
        Me.ColumnCaNI.Appearance.Options.UseTextOptions = True
        Me.ColumnCaNI.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColumnCaNI.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ColumnCaNI.Location = New System.Drawing.Point(659, 384)
        Me.ColumnCaNI.MaximumSize = New System.Drawing.Size(60, 98)
        Me.ColumnCaNI.MinimumSize = New System.Drawing.Size(80, 98)
        Me.ColumnCaNI.Name = "ColumnCaNI"
        Me.ColumnCaNI.Size = New System.Drawing.Size(80, 98)
        Me.ColumnCaNI.StyleController = Me.LayoutControl1
        Me.ColumnCaNI.TabIndex = 4
        Me.ColumnCaNI.Text = "CNICrit"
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
        Me.LabelControl2.Location = New System.Drawing.Point(3, 99)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(200, 0)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(528, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(528, 13)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "LINK BUDGET"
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
        Me.LabelControl3.Location = New System.Drawing.Point(541, 99)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(300, 0)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(460, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(460, 13)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "LINK INFO"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.Teal
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.Location = New System.Drawing.Point(3, 349)
        Me.LabelControl4.MaximumSize = New System.Drawing.Size(200, 13)
        Me.LabelControl4.MinimumSize = New System.Drawing.Size(998, 13)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(998, 13)
        Me.LabelControl4.StyleController = Me.LayoutControl1
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "OVERALL INTERFERENCE"
        '
        'ColumnID
        '
        Me.ColumnID.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnID.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ColumnID.Appearance.Options.UseFont = True
        Me.ColumnID.Appearance.Options.UseForeColor = True
        Me.ColumnID.Location = New System.Drawing.Point(207, 37)
        Me.ColumnID.MaximumSize = New System.Drawing.Size(200, 50)
        Me.ColumnID.MinimumSize = New System.Drawing.Size(200, 52)
        Me.ColumnID.Name = "ColumnID"
        Me.ColumnID.Size = New System.Drawing.Size(200, 52)
        Me.ColumnID.StyleController = Me.LayoutControl1
        Me.ColumnID.TabIndex = 4
        Me.ColumnID.Text = "VT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IR"
        '
        'ColumnLatitude
        '
        Me.ColumnLatitude.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnLatitude.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ColumnLatitude.Appearance.Options.UseFont = True
        Me.ColumnLatitude.Appearance.Options.UseForeColor = True
        Me.ColumnLatitude.Appearance.Options.UseTextOptions = True
        Me.ColumnLatitude.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnLatitude.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ColumnLatitude.Location = New System.Drawing.Point(831, 37)
        Me.ColumnLatitude.MaximumSize = New System.Drawing.Size(66, 50)
        Me.ColumnLatitude.MinimumSize = New System.Drawing.Size(66, 52)
        Me.ColumnLatitude.Name = "ColumnLatitude"
        Me.ColumnLatitude.Size = New System.Drawing.Size(66, 52)
        Me.ColumnLatitude.StyleController = Me.LayoutControl1
        Me.ColumnLatitude.TabIndex = 4
        Me.ColumnLatitude.Text = "180.11 °" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "180.11 °" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "180.11 °"
        '
        'ColumnX
        '
        Me.ColumnX.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnX.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ColumnX.Appearance.Options.UseFont = True
        Me.ColumnX.Appearance.Options.UseForeColor = True
        Me.ColumnX.Appearance.Options.UseTextOptions = True
        Me.ColumnX.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnX.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ColumnX.Location = New System.Drawing.Point(439, 37)
        Me.ColumnX.MaximumSize = New System.Drawing.Size(100, 50)
        Me.ColumnX.MinimumSize = New System.Drawing.Size(100, 52)
        Me.ColumnX.Name = "ColumnX"
        Me.ColumnX.Size = New System.Drawing.Size(100, 52)
        Me.ColumnX.StyleController = Me.LayoutControl1
        Me.ColumnX.TabIndex = 4
        Me.ColumnX.Text = "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "213123132 km"
        '
        'ColumnY
        '
        Me.ColumnY.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnY.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ColumnY.Appearance.Options.UseFont = True
        Me.ColumnY.Appearance.Options.UseForeColor = True
        Me.ColumnY.Appearance.Options.UseTextOptions = True
        Me.ColumnY.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnY.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ColumnY.Location = New System.Drawing.Point(543, 37)
        Me.ColumnY.MaximumSize = New System.Drawing.Size(100, 50)
        Me.ColumnY.MinimumSize = New System.Drawing.Size(100, 52)
        Me.ColumnY.Name = "ColumnY"
        Me.ColumnY.Size = New System.Drawing.Size(100, 52)
        Me.ColumnY.StyleController = Me.LayoutControl1
        Me.ColumnY.TabIndex = 4
        Me.ColumnY.Text = "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km"
        '
        'ColumnZ
        '
        Me.ColumnZ.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnZ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ColumnZ.Appearance.Options.UseFont = True
        Me.ColumnZ.Appearance.Options.UseForeColor = True
        Me.ColumnZ.Appearance.Options.UseTextOptions = True
        Me.ColumnZ.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnZ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ColumnZ.Location = New System.Drawing.Point(647, 37)
        Me.ColumnZ.MaximumSize = New System.Drawing.Size(100, 50)
        Me.ColumnZ.MinimumSize = New System.Drawing.Size(100, 52)
        Me.ColumnZ.Name = "ColumnZ"
        Me.ColumnZ.Size = New System.Drawing.Size(100, 52)
        Me.ColumnZ.StyleController = Me.LayoutControl1
        Me.ColumnZ.TabIndex = 4
        Me.ColumnZ.Text = "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km"
        '
        'ColumnLongitude
        '
        Me.ColumnLongitude.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnLongitude.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ColumnLongitude.Appearance.Options.UseFont = True
        Me.ColumnLongitude.Appearance.Options.UseForeColor = True
        Me.ColumnLongitude.Appearance.Options.UseTextOptions = True
        Me.ColumnLongitude.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnLongitude.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ColumnLongitude.Location = New System.Drawing.Point(761, 37)
        Me.ColumnLongitude.MaximumSize = New System.Drawing.Size(66, 50)
        Me.ColumnLongitude.MinimumSize = New System.Drawing.Size(66, 52)
        Me.ColumnLongitude.Name = "ColumnLongitude"
        Me.ColumnLongitude.Size = New System.Drawing.Size(66, 52)
        Me.ColumnLongitude.StyleController = Me.LayoutControl1
        Me.ColumnLongitude.TabIndex = 4
        Me.ColumnLongitude.Text = "180.11 °" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "180.11 °" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "180.11 °"
        '
        'ColumnAltitude
        '
        Me.ColumnAltitude.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnAltitude.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ColumnAltitude.Appearance.Options.UseFont = True
        Me.ColumnAltitude.Appearance.Options.UseForeColor = True
        Me.ColumnAltitude.Appearance.Options.UseTextOptions = True
        Me.ColumnAltitude.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnAltitude.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ColumnAltitude.Location = New System.Drawing.Point(901, 37)
        Me.ColumnAltitude.MaximumSize = New System.Drawing.Size(100, 50)
        Me.ColumnAltitude.MinimumSize = New System.Drawing.Size(100, 52)
        Me.ColumnAltitude.Name = "ColumnAltitude"
        Me.ColumnAltitude.Size = New System.Drawing.Size(100, 52)
        Me.ColumnAltitude.StyleController = Me.LayoutControl1
        Me.ColumnAltitude.TabIndex = 4
        Me.ColumnAltitude.Text = "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km"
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
        Me.LabelControl1.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(988, 0)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(998, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(998, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "GEOMETRY"
        '
        'GeomLabel
        '
        Me.GeomLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeomLabel.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.GeomLabel.Appearance.Options.UseFont = True
        Me.GeomLabel.Appearance.Options.UseForeColor = True
        Me.GeomLabel.Location = New System.Drawing.Point(3, 37)
        Me.GeomLabel.MaximumSize = New System.Drawing.Size(200, 50)
        Me.GeomLabel.MinimumSize = New System.Drawing.Size(200, 52)
        Me.GeomLabel.Name = "GeomLabel"
        Me.GeomLabel.Size = New System.Drawing.Size(200, 52)
        Me.GeomLabel.StyleController = Me.LayoutControl1
        Me.GeomLabel.TabIndex = 4
        Me.GeomLabel.Text = "VT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IR"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup1.AppearanceItemCaption.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseForeColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGLinkBudgetVictim, Me.LCGInfoVictim, Me.EmptySpaceItem1, Me.LCGInterference, Me.EmptySpaceItem4, Me.LCGGeometry})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1004, 485)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGLinkBudgetVictim
        '
        Me.LCGLinkBudgetVictim.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGLinkBudgetVictim.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGLinkBudgetVictim.CustomizationFormText = "Link Budget"
        Me.LCGLinkBudgetVictim.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILinkBudgetVLabel, Me.LCIVictimLinkBudget, Me.LCIInterfererLinkBudget, Me.LayoutControlItem2})
        Me.LCGLinkBudgetVictim.Location = New System.Drawing.Point(0, 96)
        Me.LCGLinkBudgetVictim.Name = "LCGLinkBudgetVictim"
        Me.LCGLinkBudgetVictim.OptionsItemText.TextToControlDistance = 5
        Me.LCGLinkBudgetVictim.Size = New System.Drawing.Size(536, 244)
        Me.LCGLinkBudgetVictim.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 2, 0, 0)
        Me.LCGLinkBudgetVictim.Text = "Link Budget"
        Me.LCGLinkBudgetVictim.TextVisible = False
        '
        'LCILinkBudgetVLabel
        '
        Me.LCILinkBudgetVLabel.Control = Me.LinkBudgetLabelV
        Me.LCILinkBudgetVLabel.CustomizationFormText = "LayoutControlItem1"
        Me.LCILinkBudgetVLabel.Location = New System.Drawing.Point(0, 17)
        Me.LCILinkBudgetVLabel.MaxSize = New System.Drawing.Size(184, 225)
        Me.LCILinkBudgetVLabel.MinSize = New System.Drawing.Size(184, 225)
        Me.LCILinkBudgetVLabel.Name = "LCILinkBudgetVLabel"
        Me.LCILinkBudgetVLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILinkBudgetVLabel.Size = New System.Drawing.Size(184, 225)
        Me.LCILinkBudgetVLabel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILinkBudgetVLabel.Text = " "
        Me.LCILinkBudgetVLabel.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILinkBudgetVLabel.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCIVictimLinkBudget
        '
        Me.LCIVictimLinkBudget.Control = Me.VictimLinkBudget
        Me.LCIVictimLinkBudget.CustomizationFormText = "LayoutControlItem1"
        Me.LCIVictimLinkBudget.Location = New System.Drawing.Point(184, 17)
        Me.LCIVictimLinkBudget.MaxSize = New System.Drawing.Size(174, 225)
        Me.LCIVictimLinkBudget.MinSize = New System.Drawing.Size(174, 225)
        Me.LCIVictimLinkBudget.Name = "LCIVictimLinkBudget"
        Me.LCIVictimLinkBudget.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIVictimLinkBudget.Size = New System.Drawing.Size(174, 225)
        Me.LCIVictimLinkBudget.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIVictimLinkBudget.Text = "Victim"
        Me.LCIVictimLinkBudget.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIVictimLinkBudget.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCIInterfererLinkBudget
        '
        Me.LCIInterfererLinkBudget.Control = Me.InterfererLinkBudget
        Me.LCIInterfererLinkBudget.CustomizationFormText = "LayoutControlItem1"
        Me.LCIInterfererLinkBudget.Location = New System.Drawing.Point(358, 17)
        Me.LCIInterfererLinkBudget.MaxSize = New System.Drawing.Size(174, 225)
        Me.LCIInterfererLinkBudget.MinSize = New System.Drawing.Size(174, 225)
        Me.LCIInterfererLinkBudget.Name = "LCIInterfererLinkBudget"
        Me.LCIInterfererLinkBudget.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInterfererLinkBudget.Size = New System.Drawing.Size(174, 225)
        Me.LCIInterfererLinkBudget.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInterfererLinkBudget.Text = "Interferer"
        Me.LCIInterfererLinkBudget.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIInterfererLinkBudget.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl2
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(532, 17)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(532, 17)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(532, 17)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCGInfoVictim
        '
        Me.LCGInfoVictim.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGInfoVictim.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGInfoVictim.CustomizationFormText = "Link Info"
        Me.LCGInfoVictim.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIInfoLabelVictim, Me.LCIInfoValueVictim, Me.LCIInfoValueInterferer, Me.LayoutControlItem3})
        Me.LCGInfoVictim.Location = New System.Drawing.Point(536, 96)
        Me.LCGInfoVictim.Name = "LCGInfoVictim"
        Me.LCGInfoVictim.OptionsItemText.TextToControlDistance = 5
        Me.LCGInfoVictim.Size = New System.Drawing.Size(468, 244)
        Me.LCGInfoVictim.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 0, 0, 0)
        Me.LCGInfoVictim.Text = "Link Info"
        Me.LCGInfoVictim.TextVisible = False
        '
        'LCIInfoLabelVictim
        '
        Me.LCIInfoLabelVictim.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LCIInfoLabelVictim.AppearanceItemCaption.Options.UseFont = True
        Me.LCIInfoLabelVictim.Control = Me.InfoLabelVictim
        Me.LCIInfoLabelVictim.CustomizationFormText = "LayoutControlItem1"
        Me.LCIInfoLabelVictim.Location = New System.Drawing.Point(0, 17)
        Me.LCIInfoLabelVictim.MaxSize = New System.Drawing.Size(164, 225)
        Me.LCIInfoLabelVictim.MinSize = New System.Drawing.Size(164, 225)
        Me.LCIInfoLabelVictim.Name = "LCIInfoLabelVictim"
        Me.LCIInfoLabelVictim.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInfoLabelVictim.Size = New System.Drawing.Size(164, 225)
        Me.LCIInfoLabelVictim.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInfoLabelVictim.Text = " "
        Me.LCIInfoLabelVictim.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIInfoLabelVictim.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCIInfoValueVictim
        '
        Me.LCIInfoValueVictim.Control = Me.InfoValueVictim
        Me.LCIInfoValueVictim.CustomizationFormText = "LayoutControlItem1"
        Me.LCIInfoValueVictim.Location = New System.Drawing.Point(164, 17)
        Me.LCIInfoValueVictim.MaxSize = New System.Drawing.Size(144, 225)
        Me.LCIInfoValueVictim.MinSize = New System.Drawing.Size(144, 225)
        Me.LCIInfoValueVictim.Name = "LCIInfoValueVictim"
        Me.LCIInfoValueVictim.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInfoValueVictim.Size = New System.Drawing.Size(144, 225)
        Me.LCIInfoValueVictim.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInfoValueVictim.Text = " "
        Me.LCIInfoValueVictim.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIInfoValueVictim.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCIInfoValueInterferer
        '
        Me.LCIInfoValueInterferer.Control = Me.InfoValueInterferer
        Me.LCIInfoValueInterferer.CustomizationFormText = "LayoutControlItem1"
        Me.LCIInfoValueInterferer.Location = New System.Drawing.Point(308, 17)
        Me.LCIInfoValueInterferer.MaxSize = New System.Drawing.Size(156, 225)
        Me.LCIInfoValueInterferer.MinSize = New System.Drawing.Size(156, 225)
        Me.LCIInfoValueInterferer.Name = "LCIInfoValueInterferer"
        Me.LCIInfoValueInterferer.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInfoValueInterferer.Size = New System.Drawing.Size(156, 225)
        Me.LCIInfoValueInterferer.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInfoValueInterferer.Text = " "
        Me.LCIInfoValueInterferer.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIInfoValueInterferer.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl3
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(464, 17)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(464, 17)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(464, 17)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 340)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 6)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 6)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(1004, 6)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGInterference
        '
        Me.LCGInterference.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGInterference.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGInterference.CustomizationFormText = "Interference"
        Me.LCGInterference.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIInterferenceLabel, Me.LCINoIo, Me.LCICI, Me.LCIEsNoIo, Me.LCICaNI, Me.EmptySpaceItem6, Me.EmptySpaceItem7, Me.LayoutControlItem4})
        Me.LCGInterference.Location = New System.Drawing.Point(0, 346)
        Me.LCGInterference.Name = "LCGInterference"
        Me.LCGInterference.OptionsItemText.TextToControlDistance = 5
        Me.LCGInterference.Size = New System.Drawing.Size(1004, 139)
        Me.LCGInterference.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCGInterference.Text = "Interference"
        Me.LCGInterference.TextVisible = False
        '
        'LCIInterferenceLabel
        '
        Me.LCIInterferenceLabel.Control = Me.InterferenceLabel
        Me.LCIInterferenceLabel.CustomizationFormText = "LayoutControlItem1"
        Me.LCIInterferenceLabel.Location = New System.Drawing.Point(260, 17)
        Me.LCIInterferenceLabel.MaxSize = New System.Drawing.Size(144, 120)
        Me.LCIInterferenceLabel.MinSize = New System.Drawing.Size(144, 120)
        Me.LCIInterferenceLabel.Name = "LCIInterferenceLabel"
        Me.LCIInterferenceLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInterferenceLabel.Size = New System.Drawing.Size(144, 120)
        Me.LCIInterferenceLabel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInterferenceLabel.Text = " "
        Me.LCIInterferenceLabel.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIInterferenceLabel.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCINoIo
        '
        Me.LCINoIo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCINoIo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCINoIo.Control = Me.ColumnNoIo
        Me.LCINoIo.CustomizationFormText = "LayoutControlItem1"
        Me.LCINoIo.Location = New System.Drawing.Point(404, 17)
        Me.LCINoIo.MaxSize = New System.Drawing.Size(84, 13)
        Me.LCINoIo.MinSize = New System.Drawing.Size(84, 13)
        Me.LCINoIo.Name = "LCINoIo"
        Me.LCINoIo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCINoIo.Size = New System.Drawing.Size(84, 120)
        Me.LCINoIo.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCINoIo.Text = "No/Io"
        Me.LCINoIo.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCINoIo.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCICI
        '
        Me.LCICI.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCICI.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCICI.Control = Me.ColumnCI
        Me.LCICI.CustomizationFormText = "LayoutControlItem1"
        Me.LCICI.Location = New System.Drawing.Point(488, 17)
        Me.LCICI.MaxSize = New System.Drawing.Size(84, 13)
        Me.LCICI.MinSize = New System.Drawing.Size(84, 13)
        Me.LCICI.Name = "LCICI"
        Me.LCICI.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICI.Size = New System.Drawing.Size(84, 120)
        Me.LCICI.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICI.Text = "C/I"
        Me.LCICI.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICI.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCIEsNoIo
        '
        Me.LCIEsNoIo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIEsNoIo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIEsNoIo.Control = Me.ColumnEsNoIo
        Me.LCIEsNoIo.CustomizationFormText = "LayoutControlItem1"
        Me.LCIEsNoIo.Location = New System.Drawing.Point(572, 17)
        Me.LCIEsNoIo.MaxSize = New System.Drawing.Size(84, 13)
        Me.LCIEsNoIo.MinSize = New System.Drawing.Size(84, 13)
        Me.LCIEsNoIo.Name = "LCIEsNoIo"
        Me.LCIEsNoIo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEsNoIo.Size = New System.Drawing.Size(84, 120)
        Me.LCIEsNoIo.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEsNoIo.Text = "Es/(No+Io)"
        Me.LCIEsNoIo.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEsNoIo.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCICaNI
        '
        Me.LCICaNI.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCICaNI.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCICaNI.Control = Me.ColumnCaNI
        Me.LCICaNI.CustomizationFormText = "Ca/(N+I)"
        Me.LCICaNI.Location = New System.Drawing.Point(656, 17)
        Me.LCICaNI.MaxSize = New System.Drawing.Size(84, 13)
        Me.LCICaNI.MinSize = New System.Drawing.Size(84, 13)
        Me.LCICaNI.Name = "LCICaNI"
        Me.LCICaNI.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICaNI.Size = New System.Drawing.Size(84, 120)
        Me.LCICaNI.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICaNI.Text = "Ca/(N+I)"
        Me.LCICaNI.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICaNI.TextSize = New System.Drawing.Size(91, 13)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 17)
        Me.EmptySpaceItem6.MaxSize = New System.Drawing.Size(260, 120)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(260, 120)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(260, 120)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(740, 17)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(262, 120)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl4
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(1002, 17)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(1002, 17)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(1002, 17)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "LayoutControlItem1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 94)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(0, 2)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(110, 2)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(1004, 2)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGGeometry
        '
        Me.LCGGeometry.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGGeometry.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LCGGeometry.CustomizationFormText = "Link Geometry"
        Me.LCGGeometry.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIColumnID, Me.LCIgeometry5, Me.LCIgeometry1, Me.LCIgeometry2, Me.LCIgeometry3, Me.LCIgeometry4, Me.LCIgeometry6, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.LayoutControlItem1, Me.LCIColumnGeomLabel})
        Me.LCGGeometry.Location = New System.Drawing.Point(0, 0)
        Me.LCGGeometry.Name = "LCGGeometry"
        Me.LCGGeometry.OptionsItemText.TextToControlDistance = 2
        Me.LCGGeometry.Size = New System.Drawing.Size(1004, 94)
        Me.LCGGeometry.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCGGeometry.Text = "Link Geometry"
        Me.LCGGeometry.TextVisible = False
        '
        'LCIColumnID
        '
        Me.LCIColumnID.Control = Me.ColumnID
        Me.LCIColumnID.CustomizationFormText = "Simulation Step:"
        Me.LCIColumnID.Location = New System.Drawing.Point(204, 17)
        Me.LCIColumnID.MinSize = New System.Drawing.Size(204, 25)
        Me.LCIColumnID.Name = "LCIColumnID"
        Me.LCIColumnID.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LCIColumnID.Size = New System.Drawing.Size(204, 75)
        Me.LCIColumnID.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumnID.Text = " "
        Me.LCIColumnID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIColumnID.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCIgeometry5
        '
        Me.LCIgeometry5.Control = Me.ColumnLatitude
        Me.LCIgeometry5.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry5.Location = New System.Drawing.Point(828, 17)
        Me.LCIgeometry5.MaxSize = New System.Drawing.Size(70, 0)
        Me.LCIgeometry5.MinSize = New System.Drawing.Size(70, 25)
        Me.LCIgeometry5.Name = "LCIgeometry5"
        Me.LCIgeometry5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LCIgeometry5.Size = New System.Drawing.Size(70, 75)
        Me.LCIgeometry5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry5.Text = "       Latitude"
        Me.LCIgeometry5.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry5.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCIgeometry1
        '
        Me.LCIgeometry1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIgeometry1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LCIgeometry1.Control = Me.ColumnX
        Me.LCIgeometry1.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry1.Location = New System.Drawing.Point(436, 17)
        Me.LCIgeometry1.MaxSize = New System.Drawing.Size(104, 0)
        Me.LCIgeometry1.MinSize = New System.Drawing.Size(104, 25)
        Me.LCIgeometry1.Name = "LCIgeometry1"
        Me.LCIgeometry1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LCIgeometry1.Size = New System.Drawing.Size(104, 75)
        Me.LCIgeometry1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry1.Text = "           X"
        Me.LCIgeometry1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry1.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCIgeometry2
        '
        Me.LCIgeometry2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIgeometry2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LCIgeometry2.Control = Me.ColumnY
        Me.LCIgeometry2.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry2.Location = New System.Drawing.Point(540, 17)
        Me.LCIgeometry2.MaxSize = New System.Drawing.Size(104, 0)
        Me.LCIgeometry2.MinSize = New System.Drawing.Size(104, 25)
        Me.LCIgeometry2.Name = "LCIgeometry2"
        Me.LCIgeometry2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LCIgeometry2.Size = New System.Drawing.Size(104, 75)
        Me.LCIgeometry2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry2.Text = "          Y"
        Me.LCIgeometry2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry2.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCIgeometry3
        '
        Me.LCIgeometry3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIgeometry3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LCIgeometry3.Control = Me.ColumnZ
        Me.LCIgeometry3.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry3.Location = New System.Drawing.Point(644, 17)
        Me.LCIgeometry3.MaxSize = New System.Drawing.Size(104, 0)
        Me.LCIgeometry3.MinSize = New System.Drawing.Size(104, 25)
        Me.LCIgeometry3.Name = "LCIgeometry3"
        Me.LCIgeometry3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LCIgeometry3.Size = New System.Drawing.Size(104, 75)
        Me.LCIgeometry3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry3.Text = "                   Z         "
        Me.LCIgeometry3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry3.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCIgeometry4
        '
        Me.LCIgeometry4.Control = Me.ColumnLongitude
        Me.LCIgeometry4.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry4.Location = New System.Drawing.Point(758, 17)
        Me.LCIgeometry4.MaxSize = New System.Drawing.Size(70, 0)
        Me.LCIgeometry4.MinSize = New System.Drawing.Size(70, 25)
        Me.LCIgeometry4.Name = "LCIgeometry4"
        Me.LCIgeometry4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LCIgeometry4.Size = New System.Drawing.Size(70, 75)
        Me.LCIgeometry4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry4.Text = "      Longitude"
        Me.LCIgeometry4.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry4.TextSize = New System.Drawing.Size(91, 13)
        '
        'LCIgeometry6
        '
        Me.LCIgeometry6.Control = Me.ColumnAltitude
        Me.LCIgeometry6.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry6.Location = New System.Drawing.Point(898, 17)
        Me.LCIgeometry6.MaxSize = New System.Drawing.Size(104, 0)
        Me.LCIgeometry6.MinSize = New System.Drawing.Size(104, 25)
        Me.LCIgeometry6.Name = "LCIgeometry6"
        Me.LCIgeometry6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LCIgeometry6.Size = New System.Drawing.Size(104, 75)
        Me.LCIgeometry6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry6.Text = "        Altitude"
        Me.LCIgeometry6.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry6.TextSize = New System.Drawing.Size(91, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(408, 17)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(0, 75)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(10, 75)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(28, 75)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(748, 17)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(10, 75)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1002, 17)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCIColumnGeomLabel
        '
        Me.LCIColumnGeomLabel.Control = Me.GeomLabel
        Me.LCIColumnGeomLabel.CustomizationFormText = "Simulation Step:"
        Me.LCIColumnGeomLabel.Location = New System.Drawing.Point(0, 17)
        Me.LCIColumnGeomLabel.MaxSize = New System.Drawing.Size(204, 75)
        Me.LCIColumnGeomLabel.MinSize = New System.Drawing.Size(204, 75)
        Me.LCIColumnGeomLabel.Name = "LCIColumnGeomLabel"
        Me.LCIColumnGeomLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LCIColumnGeomLabel.Size = New System.Drawing.Size(204, 75)
        Me.LCIColumnGeomLabel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumnGeomLabel.Text = " "
        Me.LCIColumnGeomLabel.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIColumnGeomLabel.TextSize = New System.Drawing.Size(91, 13)
        '
        'LinkDisplayForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 485)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "LinkDisplayForm"
        Me.Text = "LinkDisplayForm2"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGLinkBudgetVictim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILinkBudgetVLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVictimLinkBudget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterfererLinkBudget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGInfoVictim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInfoLabelVictim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInfoValueVictim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInfoValueInterferer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGInterference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterferenceLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINoIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEsNoIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICaNI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGGeometry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColumnID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIgeometry5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIgeometry1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIgeometry2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIgeometry3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIgeometry4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIgeometry6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColumnGeomLabel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
