<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (If(components IsNot Nothing, True, False)) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim splashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(SplashScreen1), False, True)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SetupButton = New DevExpress.XtraEditors.SimpleButton()
        Me.MainPanelControl = New DevExpress.XtraEditors.PanelControl()
        Me.VictimButton = New DevExpress.XtraEditors.SimpleButton()
        Me.InterferersButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ImportStatsButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIMainPanel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.MainPanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'splashScreenManager1
        '
        splashScreenManager1.ClosingDelay = 400
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.DefaultLookAndFeel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.LabelControl1)
        Me.LayoutControl.Controls.Add(Me.SetupButton)
        Me.LayoutControl.Controls.Add(Me.MainPanelControl)
        Me.LayoutControl.Controls.Add(Me.VictimButton)
        Me.LayoutControl.Controls.Add(Me.InterferersButton)
        Me.LayoutControl.Controls.Add(Me.ImportStatsButton)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(366, 151, 450, 400))
        Me.LayoutControl.OptionsView.UseParentAutoScaleFactor = True
        Me.LayoutControl.Root = Me.LayoutControlGroup1
        Me.LayoutControl.Size = New System.Drawing.Size(1000, 646)
        Me.LayoutControl.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelControl1.Appearance.BackColor2 = System.Drawing.Color.DarkSlateGray
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(4, 52)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(0, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 2)
        Me.LabelControl1.StyleController = Me.LayoutControl
        Me.LabelControl1.TabIndex = 7
        '
        'SetupButton
        '
        Me.SetupButton.AllowFocus = False
        Me.SetupButton.Appearance.BackColor = System.Drawing.Color.White
        Me.SetupButton.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.SetupButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SetupButton.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.SetupButton.Appearance.Options.UseBackColor = True
        Me.SetupButton.Appearance.Options.UseBorderColor = True
        Me.SetupButton.Appearance.Options.UseFont = True
        Me.SetupButton.Appearance.Options.UseForeColor = True
        Me.SetupButton.AppearanceDisabled.BackColor = System.Drawing.Color.Teal
        Me.SetupButton.AppearanceDisabled.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.SetupButton.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.SetupButton.AppearanceDisabled.Options.UseBackColor = True
        Me.SetupButton.AppearanceDisabled.Options.UseBorderColor = True
        Me.SetupButton.AppearanceDisabled.Options.UseForeColor = True
        Me.SetupButton.AppearanceHovered.BackColor = System.Drawing.Color.CadetBlue
        Me.SetupButton.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.SetupButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SetupButton.AppearanceHovered.Options.UseBackColor = True
        Me.SetupButton.AppearanceHovered.Options.UseBorderColor = True
        Me.SetupButton.AppearanceHovered.Options.UseForeColor = True
        Me.SetupButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SetupButton.Location = New System.Drawing.Point(4, 2)
        Me.SetupButton.MaximumSize = New System.Drawing.Size(248, 46)
        Me.SetupButton.MinimumSize = New System.Drawing.Size(249, 46)
        Me.SetupButton.Name = "SetupButton"
        Me.SetupButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.SetupButton.Size = New System.Drawing.Size(249, 46)
        Me.SetupButton.StyleController = Me.LayoutControl
        Me.SetupButton.TabIndex = 6
        Me.SetupButton.Text = "SIMULATION" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SETUP and SUMMARY"
        '
        'MainPanelControl
        '
        Me.MainPanelControl.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.MainPanelControl.Appearance.Options.UseBorderColor = True
        Me.MainPanelControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.MainPanelControl.Location = New System.Drawing.Point(2, 56)
        Me.MainPanelControl.Margin = New System.Windows.Forms.Padding(0)
        Me.MainPanelControl.MaximumSize = New System.Drawing.Size(996, 590)
        Me.MainPanelControl.MinimumSize = New System.Drawing.Size(996, 590)
        Me.MainPanelControl.Name = "MainPanelControl"
        Me.MainPanelControl.Size = New System.Drawing.Size(996, 590)
        Me.MainPanelControl.TabIndex = 5
        '
        'VictimButton
        '
        Me.VictimButton.AllowFocus = False
        Me.VictimButton.Appearance.BackColor = System.Drawing.Color.White
        Me.VictimButton.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.VictimButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.VictimButton.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.VictimButton.Appearance.Options.UseBackColor = True
        Me.VictimButton.Appearance.Options.UseBorderColor = True
        Me.VictimButton.Appearance.Options.UseFont = True
        Me.VictimButton.Appearance.Options.UseForeColor = True
        Me.VictimButton.AppearanceDisabled.BackColor = System.Drawing.Color.Teal
        Me.VictimButton.AppearanceDisabled.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.VictimButton.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.VictimButton.AppearanceDisabled.Options.UseBackColor = True
        Me.VictimButton.AppearanceDisabled.Options.UseBorderColor = True
        Me.VictimButton.AppearanceDisabled.Options.UseForeColor = True
        Me.VictimButton.AppearanceHovered.BackColor = System.Drawing.Color.CadetBlue
        Me.VictimButton.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.VictimButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.VictimButton.AppearanceHovered.Options.UseBackColor = True
        Me.VictimButton.AppearanceHovered.Options.UseBorderColor = True
        Me.VictimButton.AppearanceHovered.Options.UseForeColor = True
        Me.VictimButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VictimButton.Location = New System.Drawing.Point(258, 2)
        Me.VictimButton.MaximumSize = New System.Drawing.Size(248, 46)
        Me.VictimButton.MinimumSize = New System.Drawing.Size(248, 46)
        Me.VictimButton.Name = "VictimButton"
        Me.VictimButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.VictimButton.Size = New System.Drawing.Size(248, 46)
        Me.VictimButton.StyleController = Me.LayoutControl
        Me.VictimButton.TabIndex = 6
        Me.VictimButton.Text = "VICTIM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SETUP"
        '
        'InterferersButton
        '
        Me.InterferersButton.AllowFocus = False
        Me.InterferersButton.Appearance.BackColor = System.Drawing.Color.White
        Me.InterferersButton.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.InterferersButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InterferersButton.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.InterferersButton.Appearance.Options.UseBackColor = True
        Me.InterferersButton.Appearance.Options.UseBorderColor = True
        Me.InterferersButton.Appearance.Options.UseFont = True
        Me.InterferersButton.Appearance.Options.UseForeColor = True
        Me.InterferersButton.AppearanceDisabled.BackColor = System.Drawing.Color.Teal
        Me.InterferersButton.AppearanceDisabled.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.InterferersButton.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.InterferersButton.AppearanceDisabled.Options.UseBackColor = True
        Me.InterferersButton.AppearanceDisabled.Options.UseBorderColor = True
        Me.InterferersButton.AppearanceDisabled.Options.UseForeColor = True
        Me.InterferersButton.AppearanceHovered.BackColor = System.Drawing.Color.CadetBlue
        Me.InterferersButton.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.InterferersButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.InterferersButton.AppearanceHovered.Options.UseBackColor = True
        Me.InterferersButton.AppearanceHovered.Options.UseBorderColor = True
        Me.InterferersButton.AppearanceHovered.Options.UseForeColor = True
        Me.InterferersButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InterferersButton.Location = New System.Drawing.Point(511, 2)
        Me.InterferersButton.MaximumSize = New System.Drawing.Size(248, 46)
        Me.InterferersButton.MinimumSize = New System.Drawing.Size(248, 46)
        Me.InterferersButton.Name = "InterferersButton"
        Me.InterferersButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.InterferersButton.Size = New System.Drawing.Size(248, 46)
        Me.InterferersButton.StyleController = Me.LayoutControl
        Me.InterferersButton.TabIndex = 6
        Me.InterferersButton.Text = "INTERFERERS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SETUP"
        '
        'ImportStatsButton
        '
        Me.ImportStatsButton.AllowFocus = False
        Me.ImportStatsButton.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.ImportStatsButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ImportStatsButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ImportStatsButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.ImportStatsButton.Appearance.Options.UseBackColor = True
        Me.ImportStatsButton.Appearance.Options.UseBorderColor = True
        Me.ImportStatsButton.Appearance.Options.UseFont = True
        Me.ImportStatsButton.Appearance.Options.UseForeColor = True
        Me.ImportStatsButton.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ImportStatsButton.AppearanceDisabled.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ImportStatsButton.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ImportStatsButton.AppearanceDisabled.Options.UseBackColor = True
        Me.ImportStatsButton.AppearanceDisabled.Options.UseBorderColor = True
        Me.ImportStatsButton.AppearanceDisabled.Options.UseForeColor = True
        Me.ImportStatsButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ImportStatsButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ImportStatsButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ImportStatsButton.AppearanceHovered.Options.UseBackColor = True
        Me.ImportStatsButton.AppearanceHovered.Options.UseBorderColor = True
        Me.ImportStatsButton.AppearanceHovered.Options.UseForeColor = True
        Me.ImportStatsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImportStatsButton.Location = New System.Drawing.Point(776, 2)
        Me.ImportStatsButton.MaximumSize = New System.Drawing.Size(140, 46)
        Me.ImportStatsButton.MinimumSize = New System.Drawing.Size(220, 46)
        Me.ImportStatsButton.Name = "ImportStatsButton"
        Me.ImportStatsButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.ImportStatsButton.Size = New System.Drawing.Size(220, 46)
        Me.ImportStatsButton.StyleController = Me.LayoutControl
        Me.ImportStatsButton.TabIndex = 6
        Me.ImportStatsButton.Text = "IMPORT STATISTICS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DASHBOARD"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIMainPanel, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.EmptySpaceItem1, Me.LayoutControlItem5})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1000, 646)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIMainPanel
        '
        Me.LCIMainPanel.Control = Me.MainPanelControl
        Me.LCIMainPanel.Location = New System.Drawing.Point(0, 56)
        Me.LCIMainPanel.MaxSize = New System.Drawing.Size(1000, 590)
        Me.LCIMainPanel.MinSize = New System.Drawing.Size(1000, 590)
        Me.LCIMainPanel.Name = "LCIMainPanel"
        Me.LCIMainPanel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 0)
        Me.LCIMainPanel.Size = New System.Drawing.Size(1000, 590)
        Me.LCIMainPanel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMainPanel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMainPanel.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.SetupButton
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(255, 50)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.VictimButton
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(255, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(254, 50)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.InterferersButton
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(509, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(252, 50)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.ImportStatsButton
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(774, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 4, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(226, 50)
        Me.LayoutControlItem4.Text = "LayoutControlItem1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(761, 0)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(14, 0)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(12, 30)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(13, 50)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LabelControl1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(1000, 6)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'MainForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 646)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("MainForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.Image = My.Resources.Resources.IconExe
        Me.LookAndFeel.SkinMaskColor = System.Drawing.Color.White
        Me.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.White
        Me.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RADIO FREQUENCY ASSESSMENT TOOL  - v0.99g ALRILIX"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.MainPanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents MainPanelControl As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIMainPanel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SetupButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents VictimButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents InterferersButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImportStatsButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem

End Class
