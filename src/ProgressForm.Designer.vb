<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProgressForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.SetupName = New DevExpress.XtraEditors.LabelControl()
        Me.SimDuration = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.InitialTime = New DevExpress.XtraEditors.LabelControl()
        Me.SimStep = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDuration = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIProgressBar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDuration1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIStep = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIProgressBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDuration1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.SetupName)
        Me.LayoutControl.Controls.Add(Me.SimDuration)
        Me.LayoutControl.Controls.Add(Me.ProgressBarControl1)
        Me.LayoutControl.Controls.Add(Me.InitialTime)
        Me.LayoutControl.Controls.Add(Me.SimStep)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.Root = Me.LayoutControlGroup
        Me.LayoutControl.Size = New System.Drawing.Size(500, 68)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'SetupName
        '
        Me.SetupName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SetupName.Appearance.Options.UseFont = True
        Me.SetupName.Location = New System.Drawing.Point(211, 7)
        Me.SetupName.Name = "SetupName"
        Me.SetupName.Size = New System.Drawing.Size(78, 13)
        Me.SetupName.StyleController = Me.LayoutControl
        Me.SetupName.TabIndex = 7
        Me.SetupName.Text = "LabelControl1"
        '
        'SimDuration
        '
        Me.SimDuration.Location = New System.Drawing.Point(66, 48)
        Me.SimDuration.Name = "SimDuration"
        Me.SimDuration.Size = New System.Drawing.Size(67, 17)
        Me.SimDuration.StyleController = Me.LayoutControl
        Me.SimDuration.TabIndex = 5
        Me.SimDuration.Text = "LabelControl1"
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Enabled = False
        Me.ProgressBarControl1.Location = New System.Drawing.Point(335, 28)
        Me.ProgressBarControl1.MaximumSize = New System.Drawing.Size(120, 0)
        Me.ProgressBarControl1.MinimumSize = New System.Drawing.Size(162, 35)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.AllowFocused = False
        Me.ProgressBarControl1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProgressBarControl1.Properties.Appearance.BackColor2 = System.Drawing.Color.White
        Me.ProgressBarControl1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ProgressBarControl1.Properties.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.ProgressBarControl1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ProgressBarControl1.Properties.Appearance.ForeColor2 = System.Drawing.Color.Black
        Me.ProgressBarControl1.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Transparent
        Me.ProgressBarControl1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ProgressBarControl1.Properties.EndColor = System.Drawing.Color.SlateGray
        Me.ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Me.ProgressBarControl1.Properties.ShowTitle = True
        Me.ProgressBarControl1.Properties.StartColor = System.Drawing.Color.SlateGray
        Me.ProgressBarControl1.Size = New System.Drawing.Size(162, 35)
        Me.ProgressBarControl1.StyleController = Me.LayoutControl
        Me.ProgressBarControl1.TabIndex = 4
        '
        'InitialTime
        '
        Me.InitialTime.Location = New System.Drawing.Point(66, 28)
        Me.InitialTime.Name = "InitialTime"
        Me.InitialTime.Size = New System.Drawing.Size(265, 16)
        Me.InitialTime.StyleController = Me.LayoutControl
        Me.InitialTime.TabIndex = 5
        Me.InitialTime.Text = "LabelControl1"
        '
        'SimStep
        '
        Me.SimStep.Appearance.Options.UseTextOptions = True
        Me.SimStep.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.SimStep.Location = New System.Drawing.Point(220, 48)
        Me.SimStep.MaximumSize = New System.Drawing.Size(80, 0)
        Me.SimStep.MinimumSize = New System.Drawing.Size(80, 0)
        Me.SimStep.Name = "SimStep"
        Me.SimStep.Size = New System.Drawing.Size(80, 17)
        Me.SimStep.StyleController = Me.LayoutControl
        Me.SimStep.TabIndex = 5
        Me.SimStep.Text = "LabelControl1"
        '
        'LayoutControlGroup
        '
        Me.LayoutControlGroup.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup.GroupBordersVisible = False
        Me.LayoutControlGroup.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup1})
        Me.LayoutControlGroup.Name = "Root"
        Me.LayoutControlGroup.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup.Size = New System.Drawing.Size(500, 68)
        Me.LayoutControlGroup.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIName, Me.LCIDuration, Me.LCIProgressBar, Me.LCIDuration1, Me.EmptySpaceItem1, Me.LCIStep})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(500, 68)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIName
        '
        Me.LCIName.Control = Me.SetupName
        Me.LCIName.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIName.Location = New System.Drawing.Point(0, 0)
        Me.LCIName.Name = "LCIName"
        Me.LCIName.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 6, 6, 6)
        Me.LCIName.Size = New System.Drawing.Size(498, 25)
        Me.LCIName.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIName.TextVisible = False
        '
        'LCIDuration
        '
        Me.LCIDuration.Control = Me.SimDuration
        Me.LCIDuration.Location = New System.Drawing.Point(0, 45)
        Me.LCIDuration.MaxSize = New System.Drawing.Size(160, 0)
        Me.LCIDuration.MinSize = New System.Drawing.Size(133, 17)
        Me.LCIDuration.Name = "LCIDuration"
        Me.LCIDuration.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDuration.Size = New System.Drawing.Size(134, 21)
        Me.LCIDuration.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDuration.Text = "Duration: "
        Me.LCIDuration.TextSize = New System.Drawing.Size(58, 13)
        '
        'LCIProgressBar
        '
        Me.LCIProgressBar.Control = Me.ProgressBarControl1
        Me.LCIProgressBar.Location = New System.Drawing.Point(332, 25)
        Me.LCIProgressBar.Name = "LCIProgressBar"
        Me.LCIProgressBar.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIProgressBar.Size = New System.Drawing.Size(166, 41)
        Me.LCIProgressBar.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIProgressBar.TextVisible = False
        '
        'LCIDuration1
        '
        Me.LCIDuration1.Control = Me.InitialTime
        Me.LCIDuration1.CustomizationFormText = "Duration: "
        Me.LCIDuration1.Location = New System.Drawing.Point(0, 25)
        Me.LCIDuration1.MinSize = New System.Drawing.Size(133, 17)
        Me.LCIDuration1.Name = "LCIDuration1"
        Me.LCIDuration1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDuration1.Size = New System.Drawing.Size(332, 20)
        Me.LCIDuration1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDuration1.Text = "Initial Time: "
        Me.LCIDuration1.TextSize = New System.Drawing.Size(58, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(134, 45)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(20, 0)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(20, 17)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(20, 21)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIStep
        '
        Me.LCIStep.Control = Me.SimStep
        Me.LCIStep.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIStep.CustomizationFormText = "Step:"
        Me.LCIStep.Location = New System.Drawing.Point(154, 45)
        Me.LCIStep.MinSize = New System.Drawing.Size(147, 17)
        Me.LCIStep.Name = "LCIStep"
        Me.LCIStep.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIStep.Size = New System.Drawing.Size(178, 21)
        Me.LCIStep.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIStep.Text = "Step:"
        Me.LCIStep.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIStep.TextSize = New System.Drawing.Size(58, 13)
        '
        'ProgressForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 68)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ProgressForm"
        Me.Text = "ProgressForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIProgressBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDuration1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SimDuration As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LCIProgressBar As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDuration As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SetupName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents InitialTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIDuration1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimStep As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIStep As DevExpress.XtraLayout.LayoutControlItem
End Class
