<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinkDisplayOneParForm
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
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ColumnID = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnsLat = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnX = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnY = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnZ = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnLong = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnAlt = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GeomLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LinkBudgetLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LinkBudget = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.InfoLabel = New DevExpress.XtraEditors.LabelControl()
        Me.InfoValue = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.InterferenceLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnNoIo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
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
        Me.LCGInfo = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIInfoValue = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInfoLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGInterference = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIInterferenceLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINoIo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGLinkBudget = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILinkBudgetVLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILinkBudget = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.LCGInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInfoValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInfoLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGInterference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterferenceLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINoIo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGLinkBudget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILinkBudgetVLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILinkBudget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ColumnID)
        Me.LayoutControl1.Controls.Add(Me.ColumnsLat)
        Me.LayoutControl1.Controls.Add(Me.ColumnX)
        Me.LayoutControl1.Controls.Add(Me.ColumnY)
        Me.LayoutControl1.Controls.Add(Me.ColumnZ)
        Me.LayoutControl1.Controls.Add(Me.ColumnLong)
        Me.LayoutControl1.Controls.Add(Me.ColumnAlt)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.GeomLabel)
        Me.LayoutControl1.Controls.Add(Me.LinkBudgetLabel)
        Me.LayoutControl1.Controls.Add(Me.LinkBudget)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.InfoLabel)
        Me.LayoutControl1.Controls.Add(Me.InfoValue)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.InterferenceLabel)
        Me.LayoutControl1.Controls.Add(Me.ColumnNoIo)
        Me.LayoutControl1.Controls.Add(Me.LabelControl4)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1004, 485)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ColumnID
        '
        Me.ColumnID.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnID.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ColumnID.Appearance.Options.UseFont = True
        Me.ColumnID.Appearance.Options.UseForeColor = True
        Me.ColumnID.Location = New System.Drawing.Point(207, 35)
        Me.ColumnID.MaximumSize = New System.Drawing.Size(200, 40)
        Me.ColumnID.MinimumSize = New System.Drawing.Size(200, 54)
        Me.ColumnID.Name = "ColumnID"
        Me.ColumnID.Size = New System.Drawing.Size(200, 54)
        Me.ColumnID.StyleController = Me.LayoutControl1
        Me.ColumnID.TabIndex = 4
        Me.ColumnID.Text = "VT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IT"
        '
        'ColumnsLat
        '
        Me.ColumnsLat.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnsLat.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ColumnsLat.Appearance.Options.UseFont = True
        Me.ColumnsLat.Appearance.Options.UseForeColor = True
        Me.ColumnsLat.Appearance.Options.UseTextOptions = True
        Me.ColumnsLat.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnsLat.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ColumnsLat.Location = New System.Drawing.Point(831, 35)
        Me.ColumnsLat.MaximumSize = New System.Drawing.Size(66, 50)
        Me.ColumnsLat.MinimumSize = New System.Drawing.Size(66, 54)
        Me.ColumnsLat.Name = "ColumnsLat"
        Me.ColumnsLat.Size = New System.Drawing.Size(66, 54)
        Me.ColumnsLat.StyleController = Me.LayoutControl1
        Me.ColumnsLat.TabIndex = 4
        Me.ColumnsLat.Text = "180.11 °" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "180.11 °" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "180.11 °"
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
        Me.ColumnX.Location = New System.Drawing.Point(438, 35)
        Me.ColumnX.MaximumSize = New System.Drawing.Size(100, 50)
        Me.ColumnX.MinimumSize = New System.Drawing.Size(100, 54)
        Me.ColumnX.Name = "ColumnX"
        Me.ColumnX.Size = New System.Drawing.Size(100, 54)
        Me.ColumnX.StyleController = Me.LayoutControl1
        Me.ColumnX.TabIndex = 4
        Me.ColumnX.Text = "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km"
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
        Me.ColumnY.Location = New System.Drawing.Point(542, 35)
        Me.ColumnY.MaximumSize = New System.Drawing.Size(100, 50)
        Me.ColumnY.MinimumSize = New System.Drawing.Size(100, 54)
        Me.ColumnY.Name = "ColumnY"
        Me.ColumnY.Size = New System.Drawing.Size(100, 54)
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
        Me.ColumnZ.Location = New System.Drawing.Point(646, 35)
        Me.ColumnZ.MaximumSize = New System.Drawing.Size(100, 50)
        Me.ColumnZ.MinimumSize = New System.Drawing.Size(100, 54)
        Me.ColumnZ.Name = "ColumnZ"
        Me.ColumnZ.Size = New System.Drawing.Size(100, 54)
        Me.ColumnZ.StyleController = Me.LayoutControl1
        Me.ColumnZ.TabIndex = 4
        Me.ColumnZ.Text = "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km"
        '
        'ColumnLong
        '
        Me.ColumnLong.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnLong.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ColumnLong.Appearance.Options.UseFont = True
        Me.ColumnLong.Appearance.Options.UseForeColor = True
        Me.ColumnLong.Appearance.Options.UseTextOptions = True
        Me.ColumnLong.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnLong.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ColumnLong.Location = New System.Drawing.Point(761, 35)
        Me.ColumnLong.MaximumSize = New System.Drawing.Size(66, 50)
        Me.ColumnLong.MinimumSize = New System.Drawing.Size(66, 54)
        Me.ColumnLong.Name = "ColumnLong"
        Me.ColumnLong.Size = New System.Drawing.Size(66, 54)
        Me.ColumnLong.StyleController = Me.LayoutControl1
        Me.ColumnLong.TabIndex = 4
        Me.ColumnLong.Text = "180.11 °" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "180.11 °" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "180.11 °"
        '
        'ColumnAlt
        '
        Me.ColumnAlt.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnAlt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ColumnAlt.Appearance.Options.UseFont = True
        Me.ColumnAlt.Appearance.Options.UseForeColor = True
        Me.ColumnAlt.Appearance.Options.UseTextOptions = True
        Me.ColumnAlt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnAlt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ColumnAlt.Location = New System.Drawing.Point(901, 35)
        Me.ColumnAlt.MaximumSize = New System.Drawing.Size(100, 52)
        Me.ColumnAlt.MinimumSize = New System.Drawing.Size(100, 54)
        Me.ColumnAlt.Name = "ColumnAlt"
        Me.ColumnAlt.Size = New System.Drawing.Size(100, 54)
        Me.ColumnAlt.StyleController = Me.LayoutControl1
        Me.ColumnAlt.TabIndex = 4
        Me.ColumnAlt.Text = "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123123.11 km"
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
        Me.GeomLabel.Location = New System.Drawing.Point(3, 35)
        Me.GeomLabel.MaximumSize = New System.Drawing.Size(200, 40)
        Me.GeomLabel.MinimumSize = New System.Drawing.Size(200, 54)
        Me.GeomLabel.Name = "GeomLabel"
        Me.GeomLabel.Size = New System.Drawing.Size(200, 54)
        Me.GeomLabel.StyleController = Me.LayoutControl1
        Me.GeomLabel.TabIndex = 4
        Me.GeomLabel.Text = "VT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IT"
        '
        'LinkBudgetLabel
        '
        Me.LinkBudgetLabel.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LinkBudgetLabel.Appearance.Options.UseForeColor = True
        Me.LinkBudgetLabel.Appearance.Options.UseTextOptions = True
        Me.LinkBudgetLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LinkBudgetLabel.Location = New System.Drawing.Point(83, 118)
        Me.LinkBudgetLabel.MaximumSize = New System.Drawing.Size(220, 202)
        Me.LinkBudgetLabel.MinimumSize = New System.Drawing.Size(220, 220)
        Me.LinkBudgetLabel.Name = "LinkBudgetLabel"
        Me.LinkBudgetLabel.Size = New System.Drawing.Size(220, 220)
        Me.LinkBudgetLabel.StyleController = Me.LayoutControl1
        Me.LinkBudgetLabel.TabIndex = 4
        Me.LinkBudgetLabel.Text = " Transmitter Power Level:"
        '
        'LinkBudget
        '
        Me.LinkBudget.AllowHtmlString = True
        Me.LinkBudget.Appearance.Options.UseTextOptions = True
        Me.LinkBudget.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LinkBudget.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LinkBudget.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LinkBudget.Location = New System.Drawing.Point(311, 118)
        Me.LinkBudget.MaximumSize = New System.Drawing.Size(170, 202)
        Me.LinkBudget.MinimumSize = New System.Drawing.Size(170, 220)
        Me.LinkBudget.Name = "LinkBudget"
        Me.LinkBudget.Size = New System.Drawing.Size(170, 220)
        Me.LinkBudget.StyleController = Me.LayoutControl1
        Me.LinkBudget.TabIndex = 4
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
        Me.LabelControl2.Location = New System.Drawing.Point(83, 101)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(400, 0)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(400, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(400, 13)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "LINK BUDGET"
        '
        'InfoLabel
        '
        Me.InfoLabel.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InfoLabel.Appearance.Options.UseForeColor = True
        Me.InfoLabel.Appearance.Options.UseTextOptions = True
        Me.InfoLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.InfoLabel.Location = New System.Drawing.Point(511, 118)
        Me.InfoLabel.MaximumSize = New System.Drawing.Size(200, 180)
        Me.InfoLabel.MinimumSize = New System.Drawing.Size(200, 220)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(200, 220)
        Me.InfoLabel.StyleController = Me.LayoutControl1
        Me.InfoLabel.TabIndex = 4
        Me.InfoLabel.Text = "Column0"
        '
        'InfoValue
        '
        Me.InfoValue.Appearance.Options.UseTextOptions = True
        Me.InfoValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.InfoValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.InfoValue.Location = New System.Drawing.Point(719, 118)
        Me.InfoValue.MaximumSize = New System.Drawing.Size(190, 180)
        Me.InfoValue.MinimumSize = New System.Drawing.Size(190, 220)
        Me.InfoValue.Name = "InfoValue"
        Me.InfoValue.Size = New System.Drawing.Size(190, 220)
        Me.InfoValue.StyleController = Me.LayoutControl1
        Me.InfoValue.TabIndex = 4
        Me.InfoValue.Text = "Value"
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
        Me.LabelControl3.Location = New System.Drawing.Point(511, 101)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(400, 0)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(400, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(400, 13)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "LINK INFO"
        '
        'InterferenceLabel
        '
        Me.InterferenceLabel.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterferenceLabel.Appearance.Options.UseForeColor = True
        Me.InterferenceLabel.Location = New System.Drawing.Point(360, 383)
        Me.InterferenceLabel.MaximumSize = New System.Drawing.Size(180, 98)
        Me.InterferenceLabel.MinimumSize = New System.Drawing.Size(180, 98)
        Me.InterferenceLabel.Name = "InterferenceLabel"
        Me.InterferenceLabel.Size = New System.Drawing.Size(180, 98)
        Me.InterferenceLabel.StyleController = Me.LayoutControl1
        Me.InterferenceLabel.TabIndex = 4
        Me.InterferenceLabel.Text = " Objective Criterion:"
        '
        'ColumnNoIo
        '
        Me.ColumnNoIo.AllowHtmlString = True
        Me.ColumnNoIo.Appearance.Options.UseTextOptions = True
        Me.ColumnNoIo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColumnNoIo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ColumnNoIo.Location = New System.Drawing.Point(544, 383)
        Me.ColumnNoIo.MaximumSize = New System.Drawing.Size(100, 98)
        Me.ColumnNoIo.MinimumSize = New System.Drawing.Size(100, 98)
        Me.ColumnNoIo.Name = "ColumnNoIo"
        Me.ColumnNoIo.Size = New System.Drawing.Size(100, 98)
        Me.ColumnNoIo.StyleController = Me.LayoutControl1
        Me.ColumnNoIo.TabIndex = 4
        Me.ColumnNoIo.Text = "NICrit"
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
        Me.LabelControl4.Location = New System.Drawing.Point(360, 348)
        Me.LabelControl4.MaximumSize = New System.Drawing.Size(280, 0)
        Me.LabelControl4.MinimumSize = New System.Drawing.Size(284, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(284, 13)
        Me.LabelControl4.StyleController = Me.LayoutControl1
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "OVERALL INTERFERENCE"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGGeometry, Me.LCGInfo, Me.LCGInterference, Me.LCGLinkBudget})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1004, 485)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGGeometry
        '
        Me.LCGGeometry.CustomizationFormText = "Link Geometry"
        Me.LCGGeometry.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIColumnID, Me.LCIgeometry5, Me.LCIgeometry1, Me.LCIgeometry2, Me.LCIgeometry3, Me.LCIgeometry4, Me.LCIgeometry6, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.LayoutControlItem1, Me.LCIColumnGeomLabel})
        Me.LCGGeometry.Location = New System.Drawing.Point(0, 0)
        Me.LCGGeometry.Name = "LCGGeometry"
        Me.LCGGeometry.OptionsItemText.TextToControlDistance = 2
        Me.LCGGeometry.Size = New System.Drawing.Size(1004, 98)
        Me.LCGGeometry.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 4)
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
        Me.LCIColumnID.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIColumnID.Size = New System.Drawing.Size(205, 75)
        Me.LCIColumnID.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumnID.Text = "   "
        Me.LCIColumnID.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIColumnID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIColumnID.TextSize = New System.Drawing.Size(90, 13)
        Me.LCIColumnID.TextToControlDistance = 2
        '
        'LCIgeometry5
        '
        Me.LCIgeometry5.Control = Me.ColumnsLat
        Me.LCIgeometry5.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry5.Location = New System.Drawing.Point(828, 17)
        Me.LCIgeometry5.MaxSize = New System.Drawing.Size(70, 0)
        Me.LCIgeometry5.MinSize = New System.Drawing.Size(70, 25)
        Me.LCIgeometry5.Name = "LCIgeometry5"
        Me.LCIgeometry5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIgeometry5.Size = New System.Drawing.Size(70, 75)
        Me.LCIgeometry5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry5.Text = "       Latitude"
        Me.LCIgeometry5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIgeometry5.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry5.TextSize = New System.Drawing.Size(90, 13)
        Me.LCIgeometry5.TextToControlDistance = 2
        '
        'LCIgeometry1
        '
        Me.LCIgeometry1.Control = Me.ColumnX
        Me.LCIgeometry1.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry1.Location = New System.Drawing.Point(435, 17)
        Me.LCIgeometry1.MaxSize = New System.Drawing.Size(104, 0)
        Me.LCIgeometry1.MinSize = New System.Drawing.Size(104, 25)
        Me.LCIgeometry1.Name = "LCIgeometry1"
        Me.LCIgeometry1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIgeometry1.Size = New System.Drawing.Size(104, 75)
        Me.LCIgeometry1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry1.Text = "           X"
        Me.LCIgeometry1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIgeometry1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry1.TextSize = New System.Drawing.Size(90, 13)
        Me.LCIgeometry1.TextToControlDistance = 2
        '
        'LCIgeometry2
        '
        Me.LCIgeometry2.Control = Me.ColumnY
        Me.LCIgeometry2.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry2.Location = New System.Drawing.Point(539, 17)
        Me.LCIgeometry2.MaxSize = New System.Drawing.Size(104, 0)
        Me.LCIgeometry2.MinSize = New System.Drawing.Size(104, 25)
        Me.LCIgeometry2.Name = "LCIgeometry2"
        Me.LCIgeometry2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIgeometry2.Size = New System.Drawing.Size(104, 75)
        Me.LCIgeometry2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry2.Text = "          Y"
        Me.LCIgeometry2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIgeometry2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry2.TextSize = New System.Drawing.Size(90, 13)
        Me.LCIgeometry2.TextToControlDistance = 2
        '
        'LCIgeometry3
        '
        Me.LCIgeometry3.Control = Me.ColumnZ
        Me.LCIgeometry3.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry3.Location = New System.Drawing.Point(643, 17)
        Me.LCIgeometry3.MaxSize = New System.Drawing.Size(104, 0)
        Me.LCIgeometry3.MinSize = New System.Drawing.Size(104, 25)
        Me.LCIgeometry3.Name = "LCIgeometry3"
        Me.LCIgeometry3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIgeometry3.Size = New System.Drawing.Size(104, 75)
        Me.LCIgeometry3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry3.Text = "                   Z         "
        Me.LCIgeometry3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIgeometry3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry3.TextSize = New System.Drawing.Size(90, 13)
        Me.LCIgeometry3.TextToControlDistance = 2
        '
        'LCIgeometry4
        '
        Me.LCIgeometry4.Control = Me.ColumnLong
        Me.LCIgeometry4.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry4.Location = New System.Drawing.Point(758, 17)
        Me.LCIgeometry4.MaxSize = New System.Drawing.Size(70, 0)
        Me.LCIgeometry4.MinSize = New System.Drawing.Size(70, 25)
        Me.LCIgeometry4.Name = "LCIgeometry4"
        Me.LCIgeometry4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIgeometry4.Size = New System.Drawing.Size(70, 75)
        Me.LCIgeometry4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry4.Text = "      Longitude"
        Me.LCIgeometry4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIgeometry4.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry4.TextSize = New System.Drawing.Size(90, 13)
        Me.LCIgeometry4.TextToControlDistance = 2
        '
        'LCIgeometry6
        '
        Me.LCIgeometry6.Control = Me.ColumnAlt
        Me.LCIgeometry6.CustomizationFormText = "Simulation Step:"
        Me.LCIgeometry6.Location = New System.Drawing.Point(898, 17)
        Me.LCIgeometry6.MaxSize = New System.Drawing.Size(104, 0)
        Me.LCIgeometry6.MinSize = New System.Drawing.Size(104, 25)
        Me.LCIgeometry6.Name = "LCIgeometry6"
        Me.LCIgeometry6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIgeometry6.Size = New System.Drawing.Size(104, 75)
        Me.LCIgeometry6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIgeometry6.Text = "        Altitude"
        Me.LCIgeometry6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIgeometry6.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIgeometry6.TextSize = New System.Drawing.Size(90, 13)
        Me.LCIgeometry6.TextToControlDistance = 2
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(409, 17)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(0, 75)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(10, 75)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(26, 75)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(747, 17)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(11, 75)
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
        Me.LCIColumnGeomLabel.MinSize = New System.Drawing.Size(204, 25)
        Me.LCIColumnGeomLabel.Name = "LCIColumnGeomLabel"
        Me.LCIColumnGeomLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIColumnGeomLabel.Size = New System.Drawing.Size(204, 75)
        Me.LCIColumnGeomLabel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumnGeomLabel.Text = "    "
        Me.LCIColumnGeomLabel.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIColumnGeomLabel.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIColumnGeomLabel.TextSize = New System.Drawing.Size(90, 13)
        Me.LCIColumnGeomLabel.TextToControlDistance = 2
        '
        'LCGInfo
        '
        Me.LCGInfo.CustomizationFormText = "Link Info"
        Me.LCGInfo.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIInfoValue, Me.LayoutControlItem3, Me.LCIInfoLabel})
        Me.LCGInfo.Location = New System.Drawing.Point(488, 98)
        Me.LCGInfo.Name = "LCGInfo"
        Me.LCGInfo.OptionsItemText.TextToControlDistance = 5
        Me.LCGInfo.Size = New System.Drawing.Size(516, 243)
        Me.LCGInfo.Spacing = New DevExpress.XtraLayout.Utils.Padding(20, 90, 0, 0)
        Me.LCGInfo.Text = "Link Info"
        Me.LCGInfo.TextVisible = False
        '
        'LCIInfoValue
        '
        Me.LCIInfoValue.Control = Me.InfoValue
        Me.LCIInfoValue.CustomizationFormText = "LayoutControlItem1"
        Me.LCIInfoValue.Location = New System.Drawing.Point(204, 17)
        Me.LCIInfoValue.MaxSize = New System.Drawing.Size(144, 0)
        Me.LCIInfoValue.MinSize = New System.Drawing.Size(144, 17)
        Me.LCIInfoValue.Name = "LCIInfoValue"
        Me.LCIInfoValue.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 2, 2, 2)
        Me.LCIInfoValue.Size = New System.Drawing.Size(200, 224)
        Me.LCIInfoValue.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInfoValue.Text = " "
        Me.LCIInfoValue.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIInfoValue.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInfoValue.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl3
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(404, 17)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCIInfoLabel
        '
        Me.LCIInfoLabel.Control = Me.InfoLabel
        Me.LCIInfoLabel.CustomizationFormText = "LayoutControlItem1"
        Me.LCIInfoLabel.Location = New System.Drawing.Point(0, 17)
        Me.LCIInfoLabel.MaxSize = New System.Drawing.Size(204, 17)
        Me.LCIInfoLabel.MinSize = New System.Drawing.Size(204, 17)
        Me.LCIInfoLabel.Name = "LCIInfoLabel"
        Me.LCIInfoLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInfoLabel.Size = New System.Drawing.Size(204, 224)
        Me.LCIInfoLabel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInfoLabel.Text = " "
        Me.LCIInfoLabel.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIInfoLabel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInfoLabel.TextVisible = False
        '
        'LCGInterference
        '
        Me.LCGInterference.CustomizationFormText = "Interference"
        Me.LCGInterference.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIInterferenceLabel, Me.LCINoIo, Me.LayoutControlItem4})
        Me.LCGInterference.Location = New System.Drawing.Point(0, 341)
        Me.LCGInterference.Name = "LCGInterference"
        Me.LCGInterference.OptionsItemText.TextToControlDistance = 5
        Me.LCGInterference.Size = New System.Drawing.Size(1004, 144)
        Me.LCGInterference.Spacing = New DevExpress.XtraLayout.Utils.Padding(357, 357, 4, 0)
        Me.LCGInterference.Text = "Interference"
        Me.LCGInterference.TextVisible = False
        '
        'LCIInterferenceLabel
        '
        Me.LCIInterferenceLabel.Control = Me.InterferenceLabel
        Me.LCIInterferenceLabel.CustomizationFormText = "LayoutControlItem1"
        Me.LCIInterferenceLabel.Location = New System.Drawing.Point(0, 17)
        Me.LCIInterferenceLabel.MinSize = New System.Drawing.Size(184, 35)
        Me.LCIInterferenceLabel.Name = "LCIInterferenceLabel"
        Me.LCIInterferenceLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInterferenceLabel.Size = New System.Drawing.Size(184, 121)
        Me.LCIInterferenceLabel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInterferenceLabel.Text = " "
        Me.LCIInterferenceLabel.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIInterferenceLabel.TextSize = New System.Drawing.Size(36, 13)
        '
        'LCINoIo
        '
        Me.LCINoIo.Control = Me.ColumnNoIo
        Me.LCINoIo.CustomizationFormText = "LayoutControlItem1"
        Me.LCINoIo.Location = New System.Drawing.Point(184, 17)
        Me.LCINoIo.MaxSize = New System.Drawing.Size(104, 120)
        Me.LCINoIo.MinSize = New System.Drawing.Size(104, 120)
        Me.LCINoIo.Name = "LCINoIo"
        Me.LCINoIo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCINoIo.Size = New System.Drawing.Size(104, 121)
        Me.LCINoIo.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCINoIo.Text = "   No/Io"
        Me.LCINoIo.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCINoIo.TextSize = New System.Drawing.Size(36, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl4
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(288, 17)
        Me.LayoutControlItem4.Text = "LayoutControlItem1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LCGLinkBudget
        '
        Me.LCGLinkBudget.CustomizationFormText = "Link Budget"
        Me.LCGLinkBudget.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILinkBudgetVLabel, Me.LCILinkBudget, Me.LayoutControlItem2})
        Me.LCGLinkBudget.Location = New System.Drawing.Point(0, 98)
        Me.LCGLinkBudget.Name = "LCGLinkBudget"
        Me.LCGLinkBudget.OptionsItemText.TextToControlDistance = 5
        Me.LCGLinkBudget.Size = New System.Drawing.Size(488, 243)
        Me.LCGLinkBudget.Spacing = New DevExpress.XtraLayout.Utils.Padding(80, 2, 0, 0)
        Me.LCGLinkBudget.Text = "Link Budget"
        Me.LCGLinkBudget.TextVisible = False
        '
        'LCILinkBudgetVLabel
        '
        Me.LCILinkBudgetVLabel.Control = Me.LinkBudgetLabel
        Me.LCILinkBudgetVLabel.CustomizationFormText = "LayoutControlItem1"
        Me.LCILinkBudgetVLabel.Location = New System.Drawing.Point(0, 17)
        Me.LCILinkBudgetVLabel.MaxSize = New System.Drawing.Size(224, 0)
        Me.LCILinkBudgetVLabel.MinSize = New System.Drawing.Size(224, 224)
        Me.LCILinkBudgetVLabel.Name = "LCILinkBudgetVLabel"
        Me.LCILinkBudgetVLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILinkBudgetVLabel.Size = New System.Drawing.Size(224, 224)
        Me.LCILinkBudgetVLabel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILinkBudgetVLabel.Text = " "
        Me.LCILinkBudgetVLabel.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILinkBudgetVLabel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILinkBudgetVLabel.TextVisible = False
        '
        'LCILinkBudget
        '
        Me.LCILinkBudget.Control = Me.LinkBudget
        Me.LCILinkBudget.CustomizationFormText = "LayoutControlItem1"
        Me.LCILinkBudget.Location = New System.Drawing.Point(224, 17)
        Me.LCILinkBudget.MaxSize = New System.Drawing.Size(174, 17)
        Me.LCILinkBudget.MinSize = New System.Drawing.Size(174, 13)
        Me.LCILinkBudget.Name = "LCILinkBudget"
        Me.LCILinkBudget.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 2, 2, 2)
        Me.LCILinkBudget.Size = New System.Drawing.Size(180, 224)
        Me.LCILinkBudget.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILinkBudget.Text = "Interferer"
        Me.LCILinkBudget.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILinkBudget.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILinkBudget.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl2
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(404, 17)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LinkDisplayOneParForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 485)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "LinkDisplayOneParForm"
        Me.Text = "LinkDisplayPSForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.LCGInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInfoValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInfoLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGInterference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterferenceLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINoIo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGLinkBudget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILinkBudgetVLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILinkBudget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ColumnID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnsLat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnX As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnY As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnZ As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnLong As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnAlt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GeomLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGGeometry As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIColumnID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIColumnGeomLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LinkBudgetLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LinkBudget As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGLinkBudget As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCILinkBudgetVLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILinkBudget As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents InfoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InfoValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGInfo As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIInfoLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIInfoValue As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents InterferenceLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnNoIo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGInterference As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIInterferenceLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCINoIo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
