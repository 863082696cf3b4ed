<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IFICProtectionCriteria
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
        Me.OKbtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LinkDegradationBtn = New DevExpress.XtraEditors.CheckButton()
        Me.IoNoBtn = New DevExpress.XtraEditors.CheckButton()
        Me.DTTBtn = New DevExpress.XtraEditors.CheckButton()
        Me.IoNo = New DevExpress.XtraEditors.TextEdit()
        Me.LinkDeg = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDeltaT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIoNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILinkDeg = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGIoNoValue = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIIoNoValue = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGLinkDegValue = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILinkDegValue = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.IoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinkDeg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDeltaT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIoNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILinkDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGIoNoValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIoNoValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGLinkDegValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILinkDegValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.OKbtn)
        Me.LayoutControl1.Controls.Add(Me.LinkDegradationBtn)
        Me.LayoutControl1.Controls.Add(Me.IoNoBtn)
        Me.LayoutControl1.Controls.Add(Me.DTTBtn)
        Me.LayoutControl1.Controls.Add(Me.IoNo)
        Me.LayoutControl1.Controls.Add(Me.LinkDeg)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(251, 134)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'OKbtn
        '
        Me.OKbtn.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.OKbtn.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.OKbtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.OKbtn.Appearance.Options.UseBackColor = True
        Me.OKbtn.Appearance.Options.UseFont = True
        Me.OKbtn.Appearance.Options.UseForeColor = True
        Me.OKbtn.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OKbtn.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OKbtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.OKbtn.AppearanceHovered.Options.UseBackColor = True
        Me.OKbtn.AppearanceHovered.Options.UseBorderColor = True
        Me.OKbtn.AppearanceHovered.Options.UseForeColor = True
        Me.OKbtn.Location = New System.Drawing.Point(2, 92)
        Me.OKbtn.MinimumSize = New System.Drawing.Size(0, 40)
        Me.OKbtn.Name = "OKbtn"
        Me.OKbtn.Size = New System.Drawing.Size(247, 40)
        Me.OKbtn.StyleController = Me.LayoutControl1
        Me.OKbtn.TabIndex = 45
        Me.OKbtn.Text = "OK"
        '
        'LinkDegradationBtn
        '
        Me.LinkDegradationBtn.AllowFocus = False
        Me.LinkDegradationBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.LinkDegradationBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LinkDegradationBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkDegradationBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LinkDegradationBtn.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.LinkDegradationBtn.Appearance.Options.UseBackColor = True
        Me.LinkDegradationBtn.Appearance.Options.UseBorderColor = True
        Me.LinkDegradationBtn.Appearance.Options.UseFont = True
        Me.LinkDegradationBtn.Appearance.Options.UseForeColor = True
        Me.LinkDegradationBtn.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.LinkDegradationBtn.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.LinkDegradationBtn.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.LinkDegradationBtn.AppearanceDisabled.Options.UseBackColor = True
        Me.LinkDegradationBtn.AppearanceDisabled.Options.UseForeColor = True
        Me.LinkDegradationBtn.AppearanceDisabled.Options.UseTextOptions = True
        Me.LinkDegradationBtn.AppearancePressed.BackColor = System.Drawing.Color.SlateGray
        Me.LinkDegradationBtn.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.LinkDegradationBtn.AppearancePressed.Options.UseBackColor = True
        Me.LinkDegradationBtn.AppearancePressed.Options.UseForeColor = True
        Me.LinkDegradationBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkDegradationBtn.Location = New System.Drawing.Point(168, 24)
        Me.LinkDegradationBtn.MaximumSize = New System.Drawing.Size(78, 62)
        Me.LinkDegradationBtn.MinimumSize = New System.Drawing.Size(78, 39)
        Me.LinkDegradationBtn.Name = "LinkDegradationBtn"
        Me.LinkDegradationBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.LinkDegradationBtn.Size = New System.Drawing.Size(78, 39)
        Me.LinkDegradationBtn.TabIndex = 14
        Me.LinkDegradationBtn.Text = "Link Deg." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[dB]"
        '
        'IoNoBtn
        '
        Me.IoNoBtn.AllowFocus = False
        Me.IoNoBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.IoNoBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoNoBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IoNoBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.IoNoBtn.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.IoNoBtn.Appearance.Options.UseBackColor = True
        Me.IoNoBtn.Appearance.Options.UseBorderColor = True
        Me.IoNoBtn.Appearance.Options.UseFont = True
        Me.IoNoBtn.Appearance.Options.UseForeColor = True
        Me.IoNoBtn.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.IoNoBtn.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.IoNoBtn.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.IoNoBtn.AppearanceDisabled.Options.UseBackColor = True
        Me.IoNoBtn.AppearanceDisabled.Options.UseForeColor = True
        Me.IoNoBtn.AppearanceDisabled.Options.UseTextOptions = True
        Me.IoNoBtn.AppearancePressed.BackColor = System.Drawing.Color.SlateGray
        Me.IoNoBtn.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.IoNoBtn.AppearancePressed.Options.UseBackColor = True
        Me.IoNoBtn.AppearancePressed.Options.UseForeColor = True
        Me.IoNoBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IoNoBtn.Location = New System.Drawing.Point(86, 24)
        Me.IoNoBtn.MaximumSize = New System.Drawing.Size(78, 62)
        Me.IoNoBtn.MinimumSize = New System.Drawing.Size(78, 39)
        Me.IoNoBtn.Name = "IoNoBtn"
        Me.IoNoBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.IoNoBtn.Size = New System.Drawing.Size(78, 39)
        Me.IoNoBtn.TabIndex = 14
        Me.IoNoBtn.Text = "Io/No" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[dB]"
        '
        'DTTBtn
        '
        Me.DTTBtn.AllowFocus = False
        Me.DTTBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.DTTBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DTTBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTTBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.DTTBtn.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DTTBtn.Appearance.Options.UseBackColor = True
        Me.DTTBtn.Appearance.Options.UseBorderColor = True
        Me.DTTBtn.Appearance.Options.UseFont = True
        Me.DTTBtn.Appearance.Options.UseForeColor = True
        Me.DTTBtn.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.DTTBtn.AppearanceDisabled.BackColor2 = System.Drawing.Color.ForestGreen
        Me.DTTBtn.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.DTTBtn.AppearanceDisabled.Options.UseBackColor = True
        Me.DTTBtn.AppearanceDisabled.Options.UseForeColor = True
        Me.DTTBtn.AppearanceDisabled.Options.UseTextOptions = True
        Me.DTTBtn.AppearancePressed.BackColor = System.Drawing.Color.SlateGray
        Me.DTTBtn.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.DTTBtn.AppearancePressed.Options.UseBackColor = True
        Me.DTTBtn.AppearancePressed.Options.UseForeColor = True
        Me.DTTBtn.Checked = True
        Me.DTTBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DTTBtn.Location = New System.Drawing.Point(5, 24)
        Me.DTTBtn.MaximumSize = New System.Drawing.Size(40, 60)
        Me.DTTBtn.MinimumSize = New System.Drawing.Size(77, 61)
        Me.DTTBtn.Name = "DTTBtn"
        Me.DTTBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.DTTBtn.Size = New System.Drawing.Size(77, 61)
        Me.DTTBtn.TabIndex = 14
        Me.DTTBtn.Text = "DT/T = 6%"
        '
        'IoNo
        '
        Me.IoNo.Location = New System.Drawing.Point(86, 65)
        Me.IoNo.MaximumSize = New System.Drawing.Size(78, 0)
        Me.IoNo.MinimumSize = New System.Drawing.Size(78, 20)
        Me.IoNo.Name = "IoNo"
        Me.IoNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IoNo.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoNo.Properties.Appearance.Options.UseBackColor = True
        Me.IoNo.Properties.Appearance.Options.UseBorderColor = True
        Me.IoNo.Properties.Appearance.Options.UseTextOptions = True
        Me.IoNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IoNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IoNo.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.IoNo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.IoNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.IoNo.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.IoNo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.IoNo.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.IoNo.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IoNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.IoNo.Size = New System.Drawing.Size(78, 20)
        Me.IoNo.TabIndex = 11
        '
        'LinkDeg
        '
        Me.LinkDeg.Location = New System.Drawing.Point(168, 65)
        Me.LinkDeg.MaximumSize = New System.Drawing.Size(78, 0)
        Me.LinkDeg.MinimumSize = New System.Drawing.Size(78, 20)
        Me.LinkDeg.Name = "LinkDeg"
        Me.LinkDeg.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LinkDeg.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LinkDeg.Properties.Appearance.Options.UseBackColor = True
        Me.LinkDeg.Properties.Appearance.Options.UseBorderColor = True
        Me.LinkDeg.Properties.Appearance.Options.UseTextOptions = True
        Me.LinkDeg.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LinkDeg.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkDeg.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.LinkDeg.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.LinkDeg.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LinkDeg.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.LinkDeg.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.LinkDeg.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.LinkDeg.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LinkDeg.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LinkDeg.Size = New System.Drawing.Size(78, 20)
        Me.LinkDeg.TabIndex = 11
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
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(229, 0)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(245, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(245, 20)
        Me.LabelControl1.TabIndex = 44
        Me.LabelControl1.Text = "IFIC Protection Criterion"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlGroup3})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(251, 134)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.OKbtn
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 90)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(251, 44)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LayoutControlGroup3.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LCIDeltaT, Me.LCIIoNo, Me.LCILinkDeg, Me.LCGIoNoValue, Me.LCGLinkDegValue})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(251, 90)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(245, 20)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCIDeltaT
        '
        Me.LCIDeltaT.Control = Me.DTTBtn
        Me.LCIDeltaT.CustomizationFormText = "LCIButterworth"
        Me.LCIDeltaT.Location = New System.Drawing.Point(0, 20)
        Me.LCIDeltaT.Name = "LCIDeltaT"
        Me.LCIDeltaT.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 2)
        Me.LCIDeltaT.Size = New System.Drawing.Size(81, 64)
        Me.LCIDeltaT.Text = "LCIButterworth"
        Me.LCIDeltaT.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIDeltaT.TextVisible = False
        '
        'LCIIoNo
        '
        Me.LCIIoNo.Control = Me.IoNoBtn
        Me.LCIIoNo.CustomizationFormText = "LCIButterworth"
        Me.LCIIoNo.Location = New System.Drawing.Point(81, 20)
        Me.LCIIoNo.MaxSize = New System.Drawing.Size(82, 68)
        Me.LCIIoNo.MinSize = New System.Drawing.Size(82, 40)
        Me.LCIIoNo.Name = "LCIIoNo"
        Me.LCIIoNo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LCIIoNo.Size = New System.Drawing.Size(82, 40)
        Me.LCIIoNo.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIIoNo.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIIoNo.TextVisible = False
        '
        'LCILinkDeg
        '
        Me.LCILinkDeg.Control = Me.LinkDegradationBtn
        Me.LCILinkDeg.CustomizationFormText = "LCIButterworth"
        Me.LCILinkDeg.Location = New System.Drawing.Point(163, 20)
        Me.LCILinkDeg.MaxSize = New System.Drawing.Size(82, 68)
        Me.LCILinkDeg.MinSize = New System.Drawing.Size(82, 40)
        Me.LCILinkDeg.Name = "LCILinkDeg"
        Me.LCILinkDeg.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LCILinkDeg.Size = New System.Drawing.Size(82, 40)
        Me.LCILinkDeg.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILinkDeg.Text = "LCIButterworth"
        Me.LCILinkDeg.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILinkDeg.TextVisible = False
        '
        'LCGIoNoValue
        '
        Me.LCGIoNoValue.CustomizationFormText = "LCGIoNoValue"
        Me.LCGIoNoValue.GroupBordersVisible = False
        Me.LCGIoNoValue.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIIoNoValue})
        Me.LCGIoNoValue.Location = New System.Drawing.Point(81, 60)
        Me.LCGIoNoValue.Name = "LCGIoNoValue"
        Me.LCGIoNoValue.OptionsItemText.TextToControlDistance = 5
        Me.LCGIoNoValue.Size = New System.Drawing.Size(82, 24)
        '
        'LCIIoNoValue
        '
        Me.LCIIoNoValue.Control = Me.IoNo
        Me.LCIIoNoValue.CustomizationFormText = "Add. Attenuation"
        Me.LCIIoNoValue.Location = New System.Drawing.Point(0, 0)
        Me.LCIIoNoValue.MinSize = New System.Drawing.Size(78, 24)
        Me.LCIIoNoValue.Name = "LCIIoNoValue"
        Me.LCIIoNoValue.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIIoNoValue.Size = New System.Drawing.Size(82, 24)
        Me.LCIIoNoValue.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIIoNoValue.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIIoNoValue.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIIoNoValue.TextVisible = False
        '
        'LCGLinkDegValue
        '
        Me.LCGLinkDegValue.CustomizationFormText = "LCGLinkDegValue"
        Me.LCGLinkDegValue.GroupBordersVisible = False
        Me.LCGLinkDegValue.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILinkDegValue})
        Me.LCGLinkDegValue.Location = New System.Drawing.Point(163, 60)
        Me.LCGLinkDegValue.Name = "LCGLinkDegValue"
        Me.LCGLinkDegValue.OptionsItemText.TextToControlDistance = 5
        Me.LCGLinkDegValue.Size = New System.Drawing.Size(82, 24)
        '
        'LCILinkDegValue
        '
        Me.LCILinkDegValue.Control = Me.LinkDeg
        Me.LCILinkDegValue.CustomizationFormText = "Add. Attenuation"
        Me.LCILinkDegValue.Location = New System.Drawing.Point(0, 0)
        Me.LCILinkDegValue.MaxSize = New System.Drawing.Size(82, 0)
        Me.LCILinkDegValue.MinSize = New System.Drawing.Size(82, 24)
        Me.LCILinkDegValue.Name = "LCILinkDegValue"
        Me.LCILinkDegValue.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILinkDegValue.Size = New System.Drawing.Size(82, 24)
        Me.LCILinkDegValue.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILinkDegValue.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCILinkDegValue.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILinkDegValue.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 81)
        Me.LayoutControlGroup2.Name = "LayoutRootGroupForRestore"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(246, 25)
        Me.LayoutControlGroup2.Tag = "LayoutRootGroupForRestore"
        '
        'IFICProtectionCriteria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(251, 134)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.[Default]
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "IFICProtectionCriteria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " "
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.IoNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinkDeg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDeltaT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIoNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILinkDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGIoNoValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIoNoValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGLinkDegValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILinkDegValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LinkDegradationBtn As DevExpress.XtraEditors.CheckButton
    Friend WithEvents IoNoBtn As DevExpress.XtraEditors.CheckButton
    Friend WithEvents DTTBtn As DevExpress.XtraEditors.CheckButton
    Friend WithEvents IoNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LinkDeg As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCILinkDeg As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIIoNo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDeltaT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGIoNoValue As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIIoNoValue As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGLinkDegValue As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCILinkDegValue As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents OKbtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
End Class
