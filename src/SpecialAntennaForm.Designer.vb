<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpecialAntennaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SpecialAntennaForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.AcceptData = New DevExpress.XtraEditors.SimpleButton()
        Me.RollOffStart = New DevExpress.XtraEditors.TextEdit()
        Me.RollOffEnd = New DevExpress.XtraEditors.TextEdit()
        Me.GainConstant = New DevExpress.XtraEditors.TextEdit()
        Me.LogConstant = New DevExpress.XtraEditors.TextEdit()
        Me.MaxGainBox = New DevExpress.XtraEditors.TextEdit()
        Me.GainFirst = New DevExpress.XtraEditors.TextEdit()
        Me.GainBack = New DevExpress.XtraEditors.TextEdit()
        Me.Diam = New DevExpress.XtraEditors.TextEdit()
        Me.Eff = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIRollOffStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRollOffEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGainLevel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIConstant = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDiameter = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEfficiency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIMaxGain = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGainFirst = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGainBack = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.RollOffStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RollOffEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainConstant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogConstant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxGainBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainFirst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainBack.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Diam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRollOffStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRollOffEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGainLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIConstant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDiameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEfficiency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMaxGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGainFirst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGainBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.AcceptData)
        Me.LayoutControl1.Controls.Add(Me.RollOffStart)
        Me.LayoutControl1.Controls.Add(Me.RollOffEnd)
        Me.LayoutControl1.Controls.Add(Me.GainConstant)
        Me.LayoutControl1.Controls.Add(Me.LogConstant)
        Me.LayoutControl1.Controls.Add(Me.MaxGainBox)
        Me.LayoutControl1.Controls.Add(Me.GainFirst)
        Me.LayoutControl1.Controls.Add(Me.GainBack)
        Me.LayoutControl1.Controls.Add(Me.Diam)
        Me.LayoutControl1.Controls.Add(Me.Eff)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(432, 213)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'AcceptData
        '
        Me.AcceptData.AllowFocus = False
        Me.AcceptData.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.AcceptData.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.AcceptData.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AcceptData.Appearance.ForeColor = System.Drawing.Color.White
        Me.AcceptData.Appearance.Options.UseBackColor = True
        Me.AcceptData.Appearance.Options.UseBorderColor = True
        Me.AcceptData.Appearance.Options.UseFont = True
        Me.AcceptData.Appearance.Options.UseForeColor = True
        Me.AcceptData.AppearanceHovered.BackColor = System.Drawing.Color.Green
        Me.AcceptData.AppearanceHovered.Options.UseBackColor = True
        Me.AcceptData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AcceptData.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AcceptData.ImageOptions.Image = CType(resources.GetObject("AcceptData.ImageOptions.Image"), System.Drawing.Image)
        Me.AcceptData.Location = New System.Drawing.Point(238, 134)
        Me.AcceptData.MinimumSize = New System.Drawing.Size(0, 38)
        Me.AcceptData.Name = "AcceptData"
        Me.AcceptData.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AcceptData.Size = New System.Drawing.Size(192, 38)
        Me.AcceptData.StyleController = Me.LayoutControl1
        Me.AcceptData.TabIndex = 5
        Me.AcceptData.Text = "ACCEPT DATA"
        '
        'RollOffStart
        '
        Me.RollOffStart.EditValue = ""
        Me.RollOffStart.Location = New System.Drawing.Point(5, 62)
        Me.RollOffStart.Name = "RollOffStart"
        Me.RollOffStart.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RollOffStart.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RollOffStart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RollOffStart.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.RollOffStart.Properties.Appearance.Options.UseBackColor = True
        Me.RollOffStart.Properties.Appearance.Options.UseBorderColor = True
        Me.RollOffStart.Properties.Appearance.Options.UseFont = True
        Me.RollOffStart.Properties.Appearance.Options.UseForeColor = True
        Me.RollOffStart.Properties.Appearance.Options.UseTextOptions = True
        Me.RollOffStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RollOffStart.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RollOffStart.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.RollOffStart.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RollOffStart.Size = New System.Drawing.Size(216, 20)
        Me.RollOffStart.StyleController = Me.LayoutControl1
        Me.RollOffStart.TabIndex = 7
        '
        'RollOffEnd
        '
        Me.RollOffEnd.EditValue = ""
        Me.RollOffEnd.Location = New System.Drawing.Point(5, 104)
        Me.RollOffEnd.Name = "RollOffEnd"
        Me.RollOffEnd.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RollOffEnd.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RollOffEnd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RollOffEnd.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.RollOffEnd.Properties.Appearance.Options.UseBackColor = True
        Me.RollOffEnd.Properties.Appearance.Options.UseBorderColor = True
        Me.RollOffEnd.Properties.Appearance.Options.UseFont = True
        Me.RollOffEnd.Properties.Appearance.Options.UseForeColor = True
        Me.RollOffEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.RollOffEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RollOffEnd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RollOffEnd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.RollOffEnd.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RollOffEnd.Size = New System.Drawing.Size(216, 20)
        Me.RollOffEnd.StyleController = Me.LayoutControl1
        Me.RollOffEnd.TabIndex = 7
        '
        'GainConstant
        '
        Me.GainConstant.EditValue = ""
        Me.GainConstant.Location = New System.Drawing.Point(5, 146)
        Me.GainConstant.Name = "GainConstant"
        Me.GainConstant.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.GainConstant.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.GainConstant.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GainConstant.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.GainConstant.Properties.Appearance.Options.UseBackColor = True
        Me.GainConstant.Properties.Appearance.Options.UseBorderColor = True
        Me.GainConstant.Properties.Appearance.Options.UseFont = True
        Me.GainConstant.Properties.Appearance.Options.UseForeColor = True
        Me.GainConstant.Properties.Appearance.Options.UseTextOptions = True
        Me.GainConstant.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GainConstant.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GainConstant.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GainConstant.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GainConstant.Size = New System.Drawing.Size(216, 20)
        Me.GainConstant.StyleController = Me.LayoutControl1
        Me.GainConstant.TabIndex = 7
        '
        'LogConstant
        '
        Me.LogConstant.EditValue = ""
        Me.LogConstant.Location = New System.Drawing.Point(5, 188)
        Me.LogConstant.Name = "LogConstant"
        Me.LogConstant.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LogConstant.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LogConstant.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LogConstant.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LogConstant.Properties.Appearance.Options.UseBackColor = True
        Me.LogConstant.Properties.Appearance.Options.UseBorderColor = True
        Me.LogConstant.Properties.Appearance.Options.UseFont = True
        Me.LogConstant.Properties.Appearance.Options.UseForeColor = True
        Me.LogConstant.Properties.Appearance.Options.UseTextOptions = True
        Me.LogConstant.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LogConstant.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LogConstant.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LogConstant.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LogConstant.Size = New System.Drawing.Size(216, 20)
        Me.LogConstant.StyleController = Me.LayoutControl1
        Me.LogConstant.TabIndex = 7
        '
        'MaxGainBox
        '
        Me.MaxGainBox.EditValue = ""
        Me.MaxGainBox.Enabled = False
        Me.MaxGainBox.Location = New System.Drawing.Point(241, 23)
        Me.MaxGainBox.Name = "MaxGainBox"
        Me.MaxGainBox.Properties.AllowFocused = False
        Me.MaxGainBox.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MaxGainBox.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MaxGainBox.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaxGainBox.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.MaxGainBox.Properties.Appearance.Options.UseBackColor = True
        Me.MaxGainBox.Properties.Appearance.Options.UseBorderColor = True
        Me.MaxGainBox.Properties.Appearance.Options.UseFont = True
        Me.MaxGainBox.Properties.Appearance.Options.UseForeColor = True
        Me.MaxGainBox.Properties.Appearance.Options.UseTextOptions = True
        Me.MaxGainBox.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MaxGainBox.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaxGainBox.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MaxGainBox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MaxGainBox.Properties.ReadOnly = True
        Me.MaxGainBox.Size = New System.Drawing.Size(186, 20)
        Me.MaxGainBox.StyleController = Me.LayoutControl1
        Me.MaxGainBox.TabIndex = 7
        '
        'GainFirst
        '
        Me.GainFirst.EditValue = ""
        Me.GainFirst.Enabled = False
        Me.GainFirst.Location = New System.Drawing.Point(241, 65)
        Me.GainFirst.Name = "GainFirst"
        Me.GainFirst.Properties.AllowFocused = False
        Me.GainFirst.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.GainFirst.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.GainFirst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GainFirst.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.GainFirst.Properties.Appearance.Options.UseBackColor = True
        Me.GainFirst.Properties.Appearance.Options.UseBorderColor = True
        Me.GainFirst.Properties.Appearance.Options.UseFont = True
        Me.GainFirst.Properties.Appearance.Options.UseForeColor = True
        Me.GainFirst.Properties.Appearance.Options.UseTextOptions = True
        Me.GainFirst.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GainFirst.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GainFirst.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GainFirst.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GainFirst.Properties.ReadOnly = True
        Me.GainFirst.Size = New System.Drawing.Size(186, 20)
        Me.GainFirst.StyleController = Me.LayoutControl1
        Me.GainFirst.TabIndex = 7
        '
        'GainBack
        '
        Me.GainBack.EditValue = ""
        Me.GainBack.Enabled = False
        Me.GainBack.Location = New System.Drawing.Point(241, 107)
        Me.GainBack.Name = "GainBack"
        Me.GainBack.Properties.AllowFocused = False
        Me.GainBack.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.GainBack.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.GainBack.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GainBack.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.GainBack.Properties.Appearance.Options.UseBackColor = True
        Me.GainBack.Properties.Appearance.Options.UseBorderColor = True
        Me.GainBack.Properties.Appearance.Options.UseFont = True
        Me.GainBack.Properties.Appearance.Options.UseForeColor = True
        Me.GainBack.Properties.Appearance.Options.UseTextOptions = True
        Me.GainBack.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GainBack.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GainBack.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GainBack.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GainBack.Properties.ReadOnly = True
        Me.GainBack.Size = New System.Drawing.Size(186, 20)
        Me.GainBack.StyleController = Me.LayoutControl1
        Me.GainBack.TabIndex = 7
        '
        'Diam
        '
        Me.Diam.Location = New System.Drawing.Point(5, 20)
        Me.Diam.Name = "Diam"
        Me.Diam.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Diam.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Diam.Properties.Appearance.Options.UseBackColor = True
        Me.Diam.Properties.Appearance.Options.UseBorderColor = True
        Me.Diam.Properties.Appearance.Options.UseTextOptions = True
        Me.Diam.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Diam.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Diam.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Diam.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Diam.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Diam.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Diam.Size = New System.Drawing.Size(106, 20)
        Me.Diam.StyleController = Me.LayoutControl1
        Me.Diam.TabIndex = 13
        '
        'Eff
        '
        Me.Eff.Location = New System.Drawing.Point(115, 20)
        Me.Eff.Name = "Eff"
        Me.Eff.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Eff.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Eff.Properties.Appearance.Options.UseBackColor = True
        Me.Eff.Properties.Appearance.Options.UseBorderColor = True
        Me.Eff.Properties.Appearance.Options.UseTextOptions = True
        Me.Eff.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Eff.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Eff.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Eff.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Eff.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Eff.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Eff.Size = New System.Drawing.Size(106, 20)
        Me.Eff.StyleController = Me.LayoutControl1
        Me.Eff.TabIndex = 12
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.SystemColors.Window
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3, Me.LCIClose, Me.EmptySpaceItem2})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(432, 213)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIRollOffStart, Me.LCIRollOffEnd, Me.LCIGainLevel, Me.LCIConstant, Me.LCIDiameter, Me.LCIEfficiency})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(226, 213)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LCIRollOffStart
        '
        Me.LCIRollOffStart.Control = Me.RollOffStart
        Me.LCIRollOffStart.CustomizationFormText = "Duration"
        Me.LCIRollOffStart.Location = New System.Drawing.Point(0, 39)
        Me.LCIRollOffStart.Name = "LCIRollOffStart"
        Me.LCIRollOffStart.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRollOffStart.Size = New System.Drawing.Size(220, 42)
        Me.LCIRollOffStart.Text = "Roll-off start angle for sidelobes [deg]"
        Me.LCIRollOffStart.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRollOffStart.TextSize = New System.Drawing.Size(183, 13)
        '
        'LCIRollOffEnd
        '
        Me.LCIRollOffEnd.Control = Me.RollOffEnd
        Me.LCIRollOffEnd.CustomizationFormText = "Duration"
        Me.LCIRollOffEnd.Location = New System.Drawing.Point(0, 81)
        Me.LCIRollOffEnd.Name = "LCIRollOffEnd"
        Me.LCIRollOffEnd.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRollOffEnd.Size = New System.Drawing.Size(220, 42)
        Me.LCIRollOffEnd.Text = "Roll-off stop angle for sidelobes [deg]"
        Me.LCIRollOffEnd.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRollOffEnd.TextSize = New System.Drawing.Size(183, 13)
        '
        'LCIGainLevel
        '
        Me.LCIGainLevel.Control = Me.GainConstant
        Me.LCIGainLevel.CustomizationFormText = "Duration"
        Me.LCIGainLevel.Location = New System.Drawing.Point(0, 123)
        Me.LCIGainLevel.Name = "LCIGainLevel"
        Me.LCIGainLevel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGainLevel.Size = New System.Drawing.Size(220, 42)
        Me.LCIGainLevel.Text = "Gain level constant for sidelobes [dB]"
        Me.LCIGainLevel.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIGainLevel.TextSize = New System.Drawing.Size(183, 13)
        '
        'LCIConstant
        '
        Me.LCIConstant.Control = Me.LogConstant
        Me.LCIConstant.CustomizationFormText = "Duration"
        Me.LCIConstant.Location = New System.Drawing.Point(0, 165)
        Me.LCIConstant.Name = "LCIConstant"
        Me.LCIConstant.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIConstant.Size = New System.Drawing.Size(220, 42)
        Me.LCIConstant.Text = "Logarithm constant for sidelobes"
        Me.LCIConstant.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIConstant.TextSize = New System.Drawing.Size(183, 13)
        '
        'LCIDiameter
        '
        Me.LCIDiameter.Control = Me.Diam
        Me.LCIDiameter.CustomizationFormText = "Diameter [m]"
        Me.LCIDiameter.Location = New System.Drawing.Point(0, 0)
        Me.LCIDiameter.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCIDiameter.MinSize = New System.Drawing.Size(110, 39)
        Me.LCIDiameter.Name = "LCIDiameter"
        Me.LCIDiameter.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDiameter.Size = New System.Drawing.Size(110, 39)
        Me.LCIDiameter.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDiameter.Text = "Diameter [m]"
        Me.LCIDiameter.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIDiameter.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDiameter.TextSize = New System.Drawing.Size(62, 13)
        Me.LCIDiameter.TextToControlDistance = 2
        '
        'LCIEfficiency
        '
        Me.LCIEfficiency.Control = Me.Eff
        Me.LCIEfficiency.CustomizationFormText = "Efficiency"
        Me.LCIEfficiency.Location = New System.Drawing.Point(110, 0)
        Me.LCIEfficiency.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCIEfficiency.MinSize = New System.Drawing.Size(110, 39)
        Me.LCIEfficiency.Name = "LCIEfficiency"
        Me.LCIEfficiency.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEfficiency.Size = New System.Drawing.Size(110, 39)
        Me.LCIEfficiency.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEfficiency.Text = "Efficiency [%]"
        Me.LCIEfficiency.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIEfficiency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEfficiency.TextSize = New System.Drawing.Size(68, 13)
        Me.LCIEfficiency.TextToControlDistance = 2
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup3.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIMaxGain, Me.LCIGainFirst, Me.LCIGainBack})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(236, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(196, 132)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LCIMaxGain
        '
        Me.LCIMaxGain.Control = Me.MaxGainBox
        Me.LCIMaxGain.CustomizationFormText = "Duration"
        Me.LCIMaxGain.Location = New System.Drawing.Point(0, 0)
        Me.LCIMaxGain.Name = "LCIMaxGain"
        Me.LCIMaxGain.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMaxGain.Size = New System.Drawing.Size(190, 42)
        Me.LCIMaxGain.Text = "Max gain of main lobe [dBi]"
        Me.LCIMaxGain.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMaxGain.TextSize = New System.Drawing.Size(183, 13)
        '
        'LCIGainFirst
        '
        Me.LCIGainFirst.Control = Me.GainFirst
        Me.LCIGainFirst.CustomizationFormText = "Duration"
        Me.LCIGainFirst.Location = New System.Drawing.Point(0, 42)
        Me.LCIGainFirst.Name = "LCIGainFirst"
        Me.LCIGainFirst.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGainFirst.Size = New System.Drawing.Size(190, 42)
        Me.LCIGainFirst.Text = "Gain of first lobes [dBi]"
        Me.LCIGainFirst.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIGainFirst.TextSize = New System.Drawing.Size(183, 13)
        '
        'LCIGainBack
        '
        Me.LCIGainBack.Control = Me.GainBack
        Me.LCIGainBack.CustomizationFormText = "Duration"
        Me.LCIGainBack.Location = New System.Drawing.Point(0, 84)
        Me.LCIGainBack.Name = "LCIGainBack"
        Me.LCIGainBack.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGainBack.Size = New System.Drawing.Size(190, 42)
        Me.LCIGainBack.Text = "Gain of back lobes [dBi]"
        Me.LCIGainBack.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIGainBack.TextSize = New System.Drawing.Size(183, 13)
        '
        'LCIClose
        '
        Me.LCIClose.Control = Me.AcceptData
        Me.LCIClose.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose.Location = New System.Drawing.Point(236, 132)
        Me.LCIClose.Name = "LCIClose"
        Me.LCIClose.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose.Size = New System.Drawing.Size(196, 81)
        Me.LCIClose.Text = "LayoutControlItem2"
        Me.LCIClose.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(226, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(10, 213)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'SpecialAntennaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(432, 213)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "SpecialAntennaForm"
        Me.Text = "Special Antenna"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.RollOffStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RollOffEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainConstant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogConstant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxGainBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainFirst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainBack.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Diam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRollOffStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRollOffEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGainLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIConstant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDiameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEfficiency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMaxGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGainFirst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGainBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents AcceptData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIClose As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RollOffStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RollOffEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GainConstant As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LogConstant As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIRollOffStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRollOffEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGainLevel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIConstant As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MaxGainBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GainFirst As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GainBack As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIMaxGain As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGainFirst As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGainBack As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents Diam As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Eff As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIDiameter As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEfficiency As DevExpress.XtraLayout.LayoutControlItem
End Class
