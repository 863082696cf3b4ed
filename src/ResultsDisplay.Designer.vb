<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResultsDisplay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResultsDisplay))
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.PCTop = New DevExpress.XtraEditors.PanelControl()
        Me.PCText = New DevExpress.XtraEditors.PanelControl()
        Me.PCShow = New DevExpress.XtraEditors.PanelControl()
        Me.PCInteraction = New DevExpress.XtraEditors.PanelControl()
        Me.PCProgress = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIProgressPanel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInteractionPnl = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPCShow = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGSingleInterferer = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIPCTop = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGTextinfo = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILinkDisplay = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.PCTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCShow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCInteraction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIProgressPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInteractionPnl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPCShow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGSingleInterferer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPCTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGTextinfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILinkDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.BackColor = System.Drawing.Color.White
        Me.LayoutControl.Controls.Add(Me.PCTop)
        Me.LayoutControl.Controls.Add(Me.PCText)
        Me.LayoutControl.Controls.Add(Me.PCShow)
        Me.LayoutControl.Controls.Add(Me.PCInteraction)
        Me.LayoutControl.Controls.Add(Me.PCProgress)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.Root = Me.LayoutControlGroup1
        Me.LayoutControl.Size = New System.Drawing.Size(1008, 633)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'PCTop
        '
        Me.PCTop.Appearance.BackColor = System.Drawing.Color.White
        Me.PCTop.Appearance.Options.UseBackColor = True
        Me.PCTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PCTop.Location = New System.Drawing.Point(2, 110)
        Me.PCTop.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PCTop.MinimumSize = New System.Drawing.Size(0, 30)
        Me.PCTop.Name = "PCTop"
        Me.PCTop.Size = New System.Drawing.Size(1004, 30)
        Me.PCTop.TabIndex = 12
        '
        'PCText
        '
        Me.PCText.Appearance.BackColor = System.Drawing.Color.White
        Me.PCText.Appearance.Options.UseBackColor = True
        Me.PCText.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PCText.Location = New System.Drawing.Point(2, 144)
        Me.PCText.MaximumSize = New System.Drawing.Size(1004, 487)
        Me.PCText.MinimumSize = New System.Drawing.Size(1004, 487)
        Me.PCText.Name = "PCText"
        Me.PCText.Size = New System.Drawing.Size(1004, 487)
        Me.PCText.TabIndex = 10
        '
        'PCShow
        '
        Me.PCShow.Appearance.BackColor = System.Drawing.Color.White
        Me.PCShow.Appearance.Options.UseBackColor = True
        Me.PCShow.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PCShow.Location = New System.Drawing.Point(2, 74)
        Me.PCShow.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PCShow.MinimumSize = New System.Drawing.Size(0, 30)
        Me.PCShow.Name = "PCShow"
        Me.PCShow.Size = New System.Drawing.Size(1004, 30)
        Me.PCShow.TabIndex = 9
        '
        'PCInteraction
        '
        Me.PCInteraction.Location = New System.Drawing.Point(506, 2)
        Me.PCInteraction.MaximumSize = New System.Drawing.Size(500, 68)
        Me.PCInteraction.MinimumSize = New System.Drawing.Size(500, 68)
        Me.PCInteraction.Name = "PCInteraction"
        Me.PCInteraction.Size = New System.Drawing.Size(500, 68)
        Me.PCInteraction.TabIndex = 7
        '
        'PCProgress
        '
        Me.PCProgress.Location = New System.Drawing.Point(2, 2)
        Me.PCProgress.Margin = New System.Windows.Forms.Padding(0)
        Me.PCProgress.MaximumSize = New System.Drawing.Size(500, 68)
        Me.PCProgress.MinimumSize = New System.Drawing.Size(500, 68)
        Me.PCProgress.Name = "PCProgress"
        Me.PCProgress.Size = New System.Drawing.Size(500, 68)
        Me.PCProgress.TabIndex = 5
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIProgressPanel, Me.LCIInteractionPnl, Me.LCIPCShow, Me.LCGSingleInterferer, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1008, 633)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIProgressPanel
        '
        Me.LCIProgressPanel.Control = Me.PCProgress
        Me.LCIProgressPanel.Location = New System.Drawing.Point(0, 0)
        Me.LCIProgressPanel.Name = "LCIProgressPanel"
        Me.LCIProgressPanel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIProgressPanel.Size = New System.Drawing.Size(504, 72)
        Me.LCIProgressPanel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIProgressPanel.TextVisible = False
        '
        'LCIInteractionPnl
        '
        Me.LCIInteractionPnl.Control = Me.PCInteraction
        Me.LCIInteractionPnl.Location = New System.Drawing.Point(504, 0)
        Me.LCIInteractionPnl.Name = "LCIInteractionPnl"
        Me.LCIInteractionPnl.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInteractionPnl.Size = New System.Drawing.Size(504, 72)
        Me.LCIInteractionPnl.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInteractionPnl.TextVisible = False
        '
        'LCIPCShow
        '
        Me.LCIPCShow.Control = Me.PCShow
        Me.LCIPCShow.Location = New System.Drawing.Point(0, 72)
        Me.LCIPCShow.Name = "LCIPCShow"
        Me.LCIPCShow.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPCShow.Size = New System.Drawing.Size(1008, 34)
        Me.LCIPCShow.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPCShow.TextVisible = False
        '
        'LCGSingleInterferer
        '
        Me.LCGSingleInterferer.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGSingleInterferer.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGSingleInterferer.GroupBordersVisible = False
        Me.LCGSingleInterferer.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIPCTop, Me.LCGTextinfo})
        Me.LCGSingleInterferer.Location = New System.Drawing.Point(0, 108)
        Me.LCGSingleInterferer.Name = "LCGSingleInterferer"
        Me.LCGSingleInterferer.OptionsItemText.TextToControlDistance = 5
        Me.LCGSingleInterferer.Size = New System.Drawing.Size(1008, 525)
        Me.LCGSingleInterferer.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCGSingleInterferer.TextVisible = False
        '
        'LCIPCTop
        '
        Me.LCIPCTop.Control = Me.PCTop
        Me.LCIPCTop.Location = New System.Drawing.Point(0, 0)
        Me.LCIPCTop.Name = "LCIPCTop"
        Me.LCIPCTop.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPCTop.Size = New System.Drawing.Size(1008, 34)
        Me.LCIPCTop.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPCTop.TextVisible = False
        '
        'LCGTextinfo
        '
        Me.LCGTextinfo.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGTextinfo.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGTextinfo.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LCGTextinfo.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGTextinfo.AppearanceGroup.Options.UseBackColor = True
        Me.LCGTextinfo.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGTextinfo.AppearanceGroup.Options.UseFont = True
        Me.LCGTextinfo.AppearanceGroup.Options.UseForeColor = True
        Me.LCGTextinfo.GroupBordersVisible = False
        Me.LCGTextinfo.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILinkDisplay})
        Me.LCGTextinfo.Location = New System.Drawing.Point(0, 34)
        Me.LCGTextinfo.Name = "LCGTextinfo"
        Me.LCGTextinfo.OptionsItemText.TextToControlDistance = 5
        Me.LCGTextinfo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCGTextinfo.Size = New System.Drawing.Size(1008, 491)
        Me.LCGTextinfo.Text = "Interference Info"
        '
        'LCILinkDisplay
        '
        Me.LCILinkDisplay.Control = Me.PCText
        Me.LCILinkDisplay.Location = New System.Drawing.Point(0, 0)
        Me.LCILinkDisplay.MinSize = New System.Drawing.Size(1008, 491)
        Me.LCILinkDisplay.Name = "LCILinkDisplay"
        Me.LCILinkDisplay.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILinkDisplay.Size = New System.Drawing.Size(1008, 491)
        Me.LCILinkDisplay.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILinkDisplay.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILinkDisplay.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 106)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 1)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(1008, 2)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'ResultsDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 633)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("ResultsDisplay.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ResultsDisplay"
        Me.Text = "Simulation Results Dashboard"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.PCTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCShow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCInteraction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIProgressPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInteractionPnl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPCShow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGSingleInterferer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPCTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGTextinfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILinkDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PCProgress As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIProgressPanel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PCInteraction As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIInteractionPnl As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PCShow As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIPCShow As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PCText As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCILinkDisplay As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PCTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIPCTop As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGSingleInterferer As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCGTextinfo As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
