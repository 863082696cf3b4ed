<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VictimForm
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
        Me.LabelSeparator = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonRX = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControlVT = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControlVR = New DevExpress.XtraEditors.PanelControl()
        Me.ButtonTX = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIVRPanel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVTPanel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceLeft = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceRight = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceBottom = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCISeparator = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITopPanelTX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITopPanelRX = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControlVT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControlVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVTPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISeparator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITopPanelTX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITopPanelRX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.BackColor = System.Drawing.Color.White
        Me.LayoutControl1.Controls.Add(Me.LabelSeparator)
        Me.LayoutControl1.Controls.Add(Me.ButtonRX)
        Me.LayoutControl1.Controls.Add(Me.PanelControlVT)
        Me.LayoutControl1.Controls.Add(Me.PanelControlVR)
        Me.LayoutControl1.Controls.Add(Me.ButtonTX)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LayoutControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(376, 204, 450, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(996, 590)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelSeparator
        '
        Me.LabelSeparator.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelSeparator.Appearance.Options.UseBackColor = True
        Me.LabelSeparator.Location = New System.Drawing.Point(497, 41)
        Me.LabelSeparator.MaximumSize = New System.Drawing.Size(2, 0)
        Me.LabelSeparator.MinimumSize = New System.Drawing.Size(2, 0)
        Me.LabelSeparator.Name = "LabelSeparator"
        Me.LabelSeparator.Size = New System.Drawing.Size(2, 522)
        Me.LabelSeparator.StyleController = Me.LayoutControl1
        Me.LabelSeparator.TabIndex = 12
        '
        'ButtonRX
        '
        Me.ButtonRX.AllowFocus = False
        Me.ButtonRX.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonRX.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ButtonRX.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonRX.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ButtonRX.Appearance.Options.UseBackColor = True
        Me.ButtonRX.Appearance.Options.UseBorderColor = True
        Me.ButtonRX.Appearance.Options.UseFont = True
        Me.ButtonRX.Appearance.Options.UseForeColor = True
        Me.ButtonRX.AppearanceDisabled.BackColor = System.Drawing.Color.DarkRed
        Me.ButtonRX.AppearanceDisabled.BorderColor = System.Drawing.Color.Black
        Me.ButtonRX.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ButtonRX.AppearanceDisabled.Options.UseBackColor = True
        Me.ButtonRX.AppearanceDisabled.Options.UseBorderColor = True
        Me.ButtonRX.AppearanceDisabled.Options.UseForeColor = True
        Me.ButtonRX.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ButtonRX.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonRX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRX.Location = New System.Drawing.Point(3, 3)
        Me.ButtonRX.MaximumSize = New System.Drawing.Size(486, 30)
        Me.ButtonRX.MinimumSize = New System.Drawing.Size(486, 30)
        Me.ButtonRX.Name = "ButtonRX"
        Me.ButtonRX.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ButtonRX.Size = New System.Drawing.Size(486, 30)
        Me.ButtonRX.StyleController = Me.LayoutControl1
        Me.ButtonRX.TabIndex = 10
        Me.ButtonRX.Text = "SimpleButton1"
        '
        'PanelControlVT
        '
        Me.PanelControlVT.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControlVT.Appearance.Options.UseBackColor = True
        Me.PanelControlVT.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlVT.Location = New System.Drawing.Point(505, 39)
        Me.PanelControlVT.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelControlVT.MaximumSize = New System.Drawing.Size(490, 534)
        Me.PanelControlVT.MinimumSize = New System.Drawing.Size(490, 534)
        Me.PanelControlVT.Name = "PanelControlVT"
        Me.PanelControlVT.Size = New System.Drawing.Size(490, 534)
        Me.PanelControlVT.TabIndex = 9
        '
        'PanelControlVR
        '
        Me.PanelControlVR.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControlVR.Appearance.Options.UseBackColor = True
        Me.PanelControlVR.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlVR.Location = New System.Drawing.Point(1, 39)
        Me.PanelControlVR.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelControlVR.MaximumSize = New System.Drawing.Size(490, 534)
        Me.PanelControlVR.MinimumSize = New System.Drawing.Size(490, 534)
        Me.PanelControlVR.Name = "PanelControlVR"
        Me.PanelControlVR.Size = New System.Drawing.Size(490, 534)
        Me.PanelControlVR.TabIndex = 8
        '
        'ButtonTX
        '
        Me.ButtonTX.AllowFocus = False
        Me.ButtonTX.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonTX.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ButtonTX.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonTX.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ButtonTX.Appearance.Options.UseBackColor = True
        Me.ButtonTX.Appearance.Options.UseBorderColor = True
        Me.ButtonTX.Appearance.Options.UseFont = True
        Me.ButtonTX.Appearance.Options.UseForeColor = True
        Me.ButtonTX.AppearanceDisabled.BackColor = System.Drawing.Color.DarkRed
        Me.ButtonTX.AppearanceDisabled.BorderColor = System.Drawing.Color.Black
        Me.ButtonTX.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ButtonTX.AppearanceDisabled.Options.UseBackColor = True
        Me.ButtonTX.AppearanceDisabled.Options.UseBorderColor = True
        Me.ButtonTX.AppearanceDisabled.Options.UseForeColor = True
        Me.ButtonTX.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ButtonTX.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonTX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTX.Location = New System.Drawing.Point(507, 3)
        Me.ButtonTX.MaximumSize = New System.Drawing.Size(486, 30)
        Me.ButtonTX.MinimumSize = New System.Drawing.Size(486, 30)
        Me.ButtonTX.Name = "ButtonTX"
        Me.ButtonTX.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ButtonTX.Size = New System.Drawing.Size(486, 30)
        Me.ButtonTX.StyleController = Me.LayoutControl1
        Me.ButtonTX.TabIndex = 10
        Me.ButtonTX.Text = "SimpleButton1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIVRPanel, Me.LCIVTPanel, Me.EmptySpaceLeft, Me.EmptySpaceRight, Me.EmptySpaceBottom, Me.LCISeparator, Me.LCITopPanelTX, Me.LCITopPanelRX})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(996, 590)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIVRPanel
        '
        Me.LCIVRPanel.Control = Me.PanelControlVR
        Me.LCIVRPanel.Location = New System.Drawing.Point(1, 35)
        Me.LCIVRPanel.MaxSize = New System.Drawing.Size(490, 538)
        Me.LCIVRPanel.MinSize = New System.Drawing.Size(490, 538)
        Me.LCIVRPanel.Name = "LCIVRPanel"
        Me.LCIVRPanel.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 4, 0)
        Me.LCIVRPanel.Size = New System.Drawing.Size(490, 538)
        Me.LCIVRPanel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIVRPanel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIVRPanel.TextVisible = False
        '
        'LCIVTPanel
        '
        Me.LCIVTPanel.Control = Me.PanelControlVT
        Me.LCIVTPanel.Location = New System.Drawing.Point(505, 35)
        Me.LCIVTPanel.MaxSize = New System.Drawing.Size(490, 538)
        Me.LCIVTPanel.MinSize = New System.Drawing.Size(490, 538)
        Me.LCIVTPanel.Name = "LCIVTPanel"
        Me.LCIVTPanel.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 4, 0)
        Me.LCIVTPanel.Size = New System.Drawing.Size(490, 538)
        Me.LCIVTPanel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIVTPanel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIVTPanel.TextVisible = False
        '
        'EmptySpaceLeft
        '
        Me.EmptySpaceLeft.AllowHotTrack = False
        Me.EmptySpaceLeft.Location = New System.Drawing.Point(0, 1)
        Me.EmptySpaceLeft.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptySpaceLeft.Name = "EmptySpaceLeft"
        Me.EmptySpaceLeft.Size = New System.Drawing.Size(1, 572)
        Me.EmptySpaceLeft.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceLeft.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceRight
        '
        Me.EmptySpaceRight.AllowHotTrack = False
        Me.EmptySpaceRight.Location = New System.Drawing.Point(995, 1)
        Me.EmptySpaceRight.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptySpaceRight.Name = "EmptySpaceRight"
        Me.EmptySpaceRight.Size = New System.Drawing.Size(1, 572)
        Me.EmptySpaceRight.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceRight.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceBottom
        '
        Me.EmptySpaceBottom.AllowHotTrack = False
        Me.EmptySpaceBottom.Location = New System.Drawing.Point(0, 573)
        Me.EmptySpaceBottom.MaxSize = New System.Drawing.Size(996, 18)
        Me.EmptySpaceBottom.MinSize = New System.Drawing.Size(996, 18)
        Me.EmptySpaceBottom.Name = "EmptySpaceBottom"
        Me.EmptySpaceBottom.Size = New System.Drawing.Size(996, 18)
        Me.EmptySpaceBottom.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceBottom.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCISeparator
        '
        Me.LCISeparator.Control = Me.LabelSeparator
        Me.LCISeparator.Location = New System.Drawing.Point(491, 1)
        Me.LCISeparator.MaxSize = New System.Drawing.Size(14, 572)
        Me.LCISeparator.MinSize = New System.Drawing.Size(14, 572)
        Me.LCISeparator.Name = "LCISeparator"
        Me.LCISeparator.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 6, 40, 10)
        Me.LCISeparator.Size = New System.Drawing.Size(14, 572)
        Me.LCISeparator.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISeparator.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISeparator.TextVisible = False
        '
        'LCITopPanelTX
        '
        Me.LCITopPanelTX.Control = Me.ButtonRX
        Me.LCITopPanelTX.Location = New System.Drawing.Point(1, 1)
        Me.LCITopPanelTX.MaxSize = New System.Drawing.Size(490, 34)
        Me.LCITopPanelTX.MinSize = New System.Drawing.Size(490, 34)
        Me.LCITopPanelTX.Name = "LCITopPanelTX"
        Me.LCITopPanelTX.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITopPanelTX.Size = New System.Drawing.Size(490, 34)
        Me.LCITopPanelTX.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCITopPanelTX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCITopPanelTX.TextVisible = False
        '
        'LCITopPanelRX
        '
        Me.LCITopPanelRX.Control = Me.ButtonTX
        Me.LCITopPanelRX.CustomizationFormText = "LayoutControlItem1"
        Me.LCITopPanelRX.Location = New System.Drawing.Point(505, 1)
        Me.LCITopPanelRX.MaxSize = New System.Drawing.Size(490, 34)
        Me.LCITopPanelRX.MinSize = New System.Drawing.Size(490, 34)
        Me.LCITopPanelRX.Name = "LCITopPanelRX"
        Me.LCITopPanelRX.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITopPanelRX.Size = New System.Drawing.Size(490, 34)
        Me.LCITopPanelRX.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCITopPanelRX.Text = "LayoutControlItem1"
        Me.LCITopPanelRX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCITopPanelRX.TextVisible = False
        '
        'VictimForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(996, 590)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "VictimForm"
        Me.Text = "VictimForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControlVT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControlVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVTPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISeparator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITopPanelTX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITopPanelRX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PanelControlVR As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIVRPanel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControlVT As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIVTPanel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ButtonRX As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ButtonTX As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceLeft As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceRight As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceBottom As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelSeparator As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCISeparator As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITopPanelTX As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITopPanelRX As DevExpress.XtraLayout.LayoutControlItem

End Class
