<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InteractionForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InteractionForm))
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.StopCriteria = New DevExpress.XtraEditors.LabelControl()
        Me.SingleBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NextStep = New DevExpress.XtraEditors.SimpleButton()
        Me.Break = New DevExpress.XtraEditors.SimpleButton()
        Me.VictimVisibility = New DevExpress.XtraEditors.SimpleButton()
        Me.VictimLink = New DevExpress.XtraEditors.SimpleButton()
        Me.InterferenceExcess = New DevExpress.XtraEditors.SimpleButton()
        Me.InterferenceEvent = New DevExpress.XtraEditors.SimpleButton()
        Me.FastBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.ContinuosBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGStopCriteria = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIStopCriteria = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVictimVis = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInterferenceEvent = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInterferenceExcess = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVictimLink = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIBreak = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINext = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISingleStep = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFast = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISingleStep1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGStopCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStopCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVictimVis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterferenceEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterferenceExcess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVictimLink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBreak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINext, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISingleStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISingleStep1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.StopCriteria)
        Me.LayoutControl.Controls.Add(Me.SingleBtn)
        Me.LayoutControl.Controls.Add(Me.NextStep)
        Me.LayoutControl.Controls.Add(Me.Break)
        Me.LayoutControl.Controls.Add(Me.VictimVisibility)
        Me.LayoutControl.Controls.Add(Me.VictimLink)
        Me.LayoutControl.Controls.Add(Me.InterferenceExcess)
        Me.LayoutControl.Controls.Add(Me.InterferenceEvent)
        Me.LayoutControl.Controls.Add(Me.FastBtn)
        Me.LayoutControl.Controls.Add(Me.ContinuosBtn)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.Root = Me.LayoutControlGroup1
        Me.LayoutControl.Size = New System.Drawing.Size(500, 68)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'StopCriteria
        '
        Me.StopCriteria.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.StopCriteria.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.StopCriteria.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.StopCriteria.Appearance.Options.UseFont = True
        Me.StopCriteria.Appearance.Options.UseForeColor = True
        Me.StopCriteria.Appearance.Options.UseTextOptions = True
        Me.StopCriteria.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.StopCriteria.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.StopCriteria.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StopCriteria.Location = New System.Drawing.Point(297, 3)
        Me.StopCriteria.Margin = New System.Windows.Forms.Padding(0)
        Me.StopCriteria.MinimumSize = New System.Drawing.Size(0, 14)
        Me.StopCriteria.Name = "StopCriteria"
        Me.StopCriteria.Size = New System.Drawing.Size(158, 14)
        Me.StopCriteria.StyleController = Me.LayoutControl
        Me.StopCriteria.TabIndex = 13
        Me.StopCriteria.Text = "PROCEED TO THE NEXT EVENT"
        '
        'SingleBtn
        '
        Me.SingleBtn.AllowFocus = False
        Me.SingleBtn.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SingleBtn.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.SingleBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.SingleBtn.Appearance.Options.UseBackColor = True
        Me.SingleBtn.Appearance.Options.UseBorderColor = True
        Me.SingleBtn.Appearance.Options.UseFont = True
        Me.SingleBtn.Appearance.Options.UseForeColor = True
        Me.SingleBtn.AppearanceHovered.BackColor = System.Drawing.Color.LightGray
        Me.SingleBtn.AppearanceHovered.BorderColor = System.Drawing.Color.LightGray
        Me.SingleBtn.AppearanceHovered.ForeColor = System.Drawing.Color.SlateGray
        Me.SingleBtn.AppearanceHovered.Options.UseBackColor = True
        Me.SingleBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.SingleBtn.AppearanceHovered.Options.UseForeColor = True
        Me.SingleBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SingleBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SingleBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SingleBtn.Location = New System.Drawing.Point(3, 3)
        Me.SingleBtn.MaximumSize = New System.Drawing.Size(0, 19)
        Me.SingleBtn.MinimumSize = New System.Drawing.Size(0, 20)
        Me.SingleBtn.Name = "SingleBtn"
        Me.SingleBtn.Size = New System.Drawing.Size(110, 20)
        Me.SingleBtn.StyleController = Me.LayoutControl
        Me.SingleBtn.TabIndex = 12
        Me.SingleBtn.Text = "SINGLE STEP"
        '
        'NextStep
        '
        Me.NextStep.AllowFocus = False
        Me.NextStep.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.NextStep.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.NextStep.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextStep.Appearance.ForeColor = System.Drawing.Color.White
        Me.NextStep.Appearance.Options.UseBackColor = True
        Me.NextStep.Appearance.Options.UseBorderColor = True
        Me.NextStep.Appearance.Options.UseFont = True
        Me.NextStep.Appearance.Options.UseForeColor = True
        Me.NextStep.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.NextStep.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.NextStep.AppearanceDisabled.ForeColor = System.Drawing.Color.Gray
        Me.NextStep.AppearanceDisabled.Options.UseBackColor = True
        Me.NextStep.AppearanceDisabled.Options.UseBorderColor = True
        Me.NextStep.AppearanceDisabled.Options.UseForeColor = True
        Me.NextStep.AppearanceHovered.BackColor = System.Drawing.Color.Green
        Me.NextStep.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.NextStep.AppearanceHovered.Options.UseBackColor = True
        Me.NextStep.AppearanceHovered.Options.UseForeColor = True
        Me.NextStep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextStep.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.NextStep.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.NextStep.ImageOptions.ImageUri.Uri = "Forward;Size16x16;GrayScaled"
        Me.NextStep.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.NextStep.Location = New System.Drawing.Point(117, 3)
        Me.NextStep.MaximumSize = New System.Drawing.Size(62, 62)
        Me.NextStep.MinimumSize = New System.Drawing.Size(62, 62)
        Me.NextStep.Name = "NextStep"
        Me.NextStep.Size = New System.Drawing.Size(62, 62)
        Me.NextStep.TabIndex = 12
        Me.NextStep.Text = "NEXT"
        '
        'Break
        '
        Me.Break.AllowFocus = False
        Me.Break.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.Break.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Break.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Break.Appearance.ForeColor = System.Drawing.Color.White
        Me.Break.Appearance.Options.UseBackColor = True
        Me.Break.Appearance.Options.UseBorderColor = True
        Me.Break.Appearance.Options.UseFont = True
        Me.Break.Appearance.Options.UseForeColor = True
        Me.Break.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.Break.AppearanceDisabled.ForeColor = System.Drawing.Color.Gray
        Me.Break.AppearanceDisabled.Options.UseBackColor = True
        Me.Break.AppearanceDisabled.Options.UseForeColor = True
        Me.Break.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.Break.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Break.AppearanceHovered.Options.UseBackColor = True
        Me.Break.AppearanceHovered.Options.UseForeColor = True
        Me.Break.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Break.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Break.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.Break.ImageOptions.ImageUri.Uri = "Cancel;Size16x16;GrayScaled"
        Me.Break.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.Break.Location = New System.Drawing.Point(183, 3)
        Me.Break.MaximumSize = New System.Drawing.Size(62, 62)
        Me.Break.MinimumSize = New System.Drawing.Size(62, 62)
        Me.Break.Name = "Break"
        Me.Break.Size = New System.Drawing.Size(62, 62)
        Me.Break.TabIndex = 12
        Me.Break.Text = "BREAK"
        '
        'VictimVisibility
        '
        Me.VictimVisibility.AllowFocus = False
        Me.VictimVisibility.Appearance.BackColor = System.Drawing.Color.White
        Me.VictimVisibility.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.VictimVisibility.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VictimVisibility.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.VictimVisibility.Appearance.Options.UseBackColor = True
        Me.VictimVisibility.Appearance.Options.UseBorderColor = True
        Me.VictimVisibility.Appearance.Options.UseFont = True
        Me.VictimVisibility.Appearance.Options.UseForeColor = True
        Me.VictimVisibility.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.VictimVisibility.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.VictimVisibility.AppearanceHovered.Options.UseBackColor = True
        Me.VictimVisibility.AppearanceHovered.Options.UseForeColor = True
        Me.VictimVisibility.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VictimVisibility.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.VictimVisibility.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.VictimVisibility.Location = New System.Drawing.Point(255, 21)
        Me.VictimVisibility.MaximumSize = New System.Drawing.Size(120, 20)
        Me.VictimVisibility.MinimumSize = New System.Drawing.Size(120, 20)
        Me.VictimVisibility.Name = "VictimVisibility"
        Me.VictimVisibility.Size = New System.Drawing.Size(120, 20)
        Me.VictimVisibility.StyleController = Me.LayoutControl
        Me.VictimVisibility.TabIndex = 12
        Me.VictimVisibility.Text = "VICTIM VISIBILITY"
        '
        'VictimLink
        '
        Me.VictimLink.AllowFocus = False
        Me.VictimLink.Appearance.BackColor = System.Drawing.Color.White
        Me.VictimLink.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.VictimLink.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VictimLink.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.VictimLink.Appearance.Options.UseBackColor = True
        Me.VictimLink.Appearance.Options.UseBorderColor = True
        Me.VictimLink.Appearance.Options.UseFont = True
        Me.VictimLink.Appearance.Options.UseForeColor = True
        Me.VictimLink.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.VictimLink.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.VictimLink.AppearanceHovered.Options.UseBackColor = True
        Me.VictimLink.AppearanceHovered.Options.UseForeColor = True
        Me.VictimLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VictimLink.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.VictimLink.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.VictimLink.Location = New System.Drawing.Point(255, 43)
        Me.VictimLink.MaximumSize = New System.Drawing.Size(120, 20)
        Me.VictimLink.MinimumSize = New System.Drawing.Size(120, 20)
        Me.VictimLink.Name = "VictimLink"
        Me.VictimLink.Size = New System.Drawing.Size(120, 20)
        Me.VictimLink.StyleController = Me.LayoutControl
        Me.VictimLink.TabIndex = 12
        Me.VictimLink.Text = "VICTIM LINK"
        '
        'InterferenceExcess
        '
        Me.InterferenceExcess.AllowFocus = False
        Me.InterferenceExcess.Appearance.BackColor = System.Drawing.Color.White
        Me.InterferenceExcess.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InterferenceExcess.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterferenceExcess.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterferenceExcess.Appearance.Options.UseBackColor = True
        Me.InterferenceExcess.Appearance.Options.UseBorderColor = True
        Me.InterferenceExcess.Appearance.Options.UseFont = True
        Me.InterferenceExcess.Appearance.Options.UseForeColor = True
        Me.InterferenceExcess.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.InterferenceExcess.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.InterferenceExcess.AppearanceHovered.Options.UseBackColor = True
        Me.InterferenceExcess.AppearanceHovered.Options.UseForeColor = True
        Me.InterferenceExcess.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InterferenceExcess.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.InterferenceExcess.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.InterferenceExcess.Location = New System.Drawing.Point(377, 43)
        Me.InterferenceExcess.MaximumSize = New System.Drawing.Size(120, 20)
        Me.InterferenceExcess.MinimumSize = New System.Drawing.Size(120, 20)
        Me.InterferenceExcess.Name = "InterferenceExcess"
        Me.InterferenceExcess.Size = New System.Drawing.Size(120, 20)
        Me.InterferenceExcess.StyleController = Me.LayoutControl
        Me.InterferenceExcess.TabIndex = 12
        Me.InterferenceExcess.Text = "INTERFERENCE EXCESS"
        '
        'InterferenceEvent
        '
        Me.InterferenceEvent.AllowFocus = False
        Me.InterferenceEvent.Appearance.BackColor = System.Drawing.Color.White
        Me.InterferenceEvent.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InterferenceEvent.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterferenceEvent.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterferenceEvent.Appearance.Options.UseBackColor = True
        Me.InterferenceEvent.Appearance.Options.UseBorderColor = True
        Me.InterferenceEvent.Appearance.Options.UseFont = True
        Me.InterferenceEvent.Appearance.Options.UseForeColor = True
        Me.InterferenceEvent.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.InterferenceEvent.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.InterferenceEvent.AppearanceHovered.Options.UseBackColor = True
        Me.InterferenceEvent.AppearanceHovered.Options.UseForeColor = True
        Me.InterferenceEvent.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InterferenceEvent.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.InterferenceEvent.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.InterferenceEvent.Location = New System.Drawing.Point(377, 21)
        Me.InterferenceEvent.MaximumSize = New System.Drawing.Size(120, 20)
        Me.InterferenceEvent.MinimumSize = New System.Drawing.Size(120, 20)
        Me.InterferenceEvent.Name = "InterferenceEvent"
        Me.InterferenceEvent.Size = New System.Drawing.Size(120, 20)
        Me.InterferenceEvent.StyleController = Me.LayoutControl
        Me.InterferenceEvent.TabIndex = 12
        Me.InterferenceEvent.Text = "INTERFERENCE EVENT"
        '
        'FastBtn
        '
        Me.FastBtn.AllowFocus = False
        Me.FastBtn.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FastBtn.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.FastBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.FastBtn.Appearance.Options.UseBackColor = True
        Me.FastBtn.Appearance.Options.UseBorderColor = True
        Me.FastBtn.Appearance.Options.UseFont = True
        Me.FastBtn.Appearance.Options.UseForeColor = True
        Me.FastBtn.AppearanceHovered.BackColor = System.Drawing.Color.LightGray
        Me.FastBtn.AppearanceHovered.BorderColor = System.Drawing.Color.LightGray
        Me.FastBtn.AppearanceHovered.ForeColor = System.Drawing.Color.SlateGray
        Me.FastBtn.AppearanceHovered.Options.UseBackColor = True
        Me.FastBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.FastBtn.AppearanceHovered.Options.UseForeColor = True
        Me.FastBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FastBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.FastBtn.ImageOptions.Image = CType(resources.GetObject("FastBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.FastBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.FastBtn.Location = New System.Drawing.Point(3, 45)
        Me.FastBtn.MaximumSize = New System.Drawing.Size(0, 19)
        Me.FastBtn.MinimumSize = New System.Drawing.Size(110, 20)
        Me.FastBtn.Name = "FastBtn"
        Me.FastBtn.Size = New System.Drawing.Size(110, 20)
        Me.FastBtn.StyleController = Me.LayoutControl
        Me.FastBtn.TabIndex = 12
        Me.FastBtn.Text = "FAST MODE"
        '
        'ContinuosBtn
        '
        Me.ContinuosBtn.AllowFocus = False
        Me.ContinuosBtn.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ContinuosBtn.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.ContinuosBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContinuosBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ContinuosBtn.Appearance.Options.UseBackColor = True
        Me.ContinuosBtn.Appearance.Options.UseBorderColor = True
        Me.ContinuosBtn.Appearance.Options.UseFont = True
        Me.ContinuosBtn.Appearance.Options.UseForeColor = True
        Me.ContinuosBtn.AppearanceHovered.BackColor = System.Drawing.Color.LightGray
        Me.ContinuosBtn.AppearanceHovered.BorderColor = System.Drawing.Color.LightGray
        Me.ContinuosBtn.AppearanceHovered.ForeColor = System.Drawing.Color.SlateGray
        Me.ContinuosBtn.AppearanceHovered.Options.UseBackColor = True
        Me.ContinuosBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.ContinuosBtn.AppearanceHovered.Options.UseForeColor = True
        Me.ContinuosBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContinuosBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ContinuosBtn.ImageOptions.Image = CType(resources.GetObject("ContinuosBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.ContinuosBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ContinuosBtn.Location = New System.Drawing.Point(3, 24)
        Me.ContinuosBtn.MaximumSize = New System.Drawing.Size(0, 20)
        Me.ContinuosBtn.MinimumSize = New System.Drawing.Size(0, 20)
        Me.ContinuosBtn.Name = "ContinuosBtn"
        Me.ContinuosBtn.Size = New System.Drawing.Size(110, 20)
        Me.ContinuosBtn.StyleController = Me.LayoutControl
        Me.ContinuosBtn.TabIndex = 12
        Me.ContinuosBtn.Text = "CONTINUOS"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem3, Me.LCGStopCriteria, Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(500, 68)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(248, 0)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(4, 0)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(4, 24)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(4, 68)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGStopCriteria
        '
        Me.LCGStopCriteria.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGStopCriteria.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGStopCriteria.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIStopCriteria, Me.LCIVictimVis, Me.LCIInterferenceEvent, Me.LCIInterferenceExcess, Me.LCIVictimLink})
        Me.LCGStopCriteria.Location = New System.Drawing.Point(252, 0)
        Me.LCGStopCriteria.Name = "LCGStopCriteria"
        Me.LCGStopCriteria.OptionsItemText.TextToControlDistance = 5
        Me.LCGStopCriteria.Size = New System.Drawing.Size(248, 68)
        Me.LCGStopCriteria.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCGStopCriteria.TextVisible = False
        '
        'LCIStopCriteria
        '
        Me.LCIStopCriteria.Control = Me.StopCriteria
        Me.LCIStopCriteria.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIStopCriteria.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LCIStopCriteria.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCIStopCriteria.Location = New System.Drawing.Point(0, 0)
        Me.LCIStopCriteria.Name = "LCIStopCriteria"
        Me.LCIStopCriteria.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIStopCriteria.Size = New System.Drawing.Size(246, 18)
        Me.LCIStopCriteria.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIStopCriteria.TextVisible = False
        '
        'LCIVictimVis
        '
        Me.LCIVictimVis.Control = Me.VictimVisibility
        Me.LCIVictimVis.CustomizationFormText = "LCISingleStep"
        Me.LCIVictimVis.Location = New System.Drawing.Point(0, 18)
        Me.LCIVictimVis.MinSize = New System.Drawing.Size(123, 23)
        Me.LCIVictimVis.Name = "LCIVictimVis"
        Me.LCIVictimVis.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 1)
        Me.LCIVictimVis.Size = New System.Drawing.Size(123, 23)
        Me.LCIVictimVis.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIVictimVis.Text = "LCISingleStep"
        Me.LCIVictimVis.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIVictimVis.TextVisible = False
        '
        'LCIInterferenceEvent
        '
        Me.LCIInterferenceEvent.Control = Me.InterferenceEvent
        Me.LCIInterferenceEvent.CustomizationFormText = "LCISingleStep"
        Me.LCIInterferenceEvent.Location = New System.Drawing.Point(123, 18)
        Me.LCIInterferenceEvent.MinSize = New System.Drawing.Size(123, 23)
        Me.LCIInterferenceEvent.Name = "LCIInterferenceEvent"
        Me.LCIInterferenceEvent.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 2, 1)
        Me.LCIInterferenceEvent.Size = New System.Drawing.Size(123, 23)
        Me.LCIInterferenceEvent.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInterferenceEvent.Text = "LCISingleStep"
        Me.LCIInterferenceEvent.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInterferenceEvent.TextVisible = False
        '
        'LCIInterferenceExcess
        '
        Me.LCIInterferenceExcess.Control = Me.InterferenceExcess
        Me.LCIInterferenceExcess.CustomizationFormText = "LCISingleStep"
        Me.LCIInterferenceExcess.Location = New System.Drawing.Point(123, 41)
        Me.LCIInterferenceExcess.MinSize = New System.Drawing.Size(123, 23)
        Me.LCIInterferenceExcess.Name = "LCIInterferenceExcess"
        Me.LCIInterferenceExcess.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 1, 2)
        Me.LCIInterferenceExcess.Size = New System.Drawing.Size(123, 25)
        Me.LCIInterferenceExcess.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInterferenceExcess.Text = "LCISingleStep"
        Me.LCIInterferenceExcess.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInterferenceExcess.TextVisible = False
        '
        'LCIVictimLink
        '
        Me.LCIVictimLink.Control = Me.VictimLink
        Me.LCIVictimLink.CustomizationFormText = "LCISingleStep"
        Me.LCIVictimLink.Location = New System.Drawing.Point(0, 41)
        Me.LCIVictimLink.MinSize = New System.Drawing.Size(123, 23)
        Me.LCIVictimLink.Name = "LCIVictimLink"
        Me.LCIVictimLink.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 1, 2)
        Me.LCIVictimLink.Size = New System.Drawing.Size(123, 25)
        Me.LCIVictimLink.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIVictimLink.Text = "LCISingleStep"
        Me.LCIVictimLink.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIVictimLink.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIBreak, Me.LCINext, Me.LCISingleStep, Me.LCIFast, Me.LCISingleStep1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(248, 68)
        Me.LayoutControlGroup2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LCIBreak
        '
        Me.LCIBreak.Control = Me.Break
        Me.LCIBreak.CustomizationFormText = "LayoutControlItem1"
        Me.LCIBreak.Location = New System.Drawing.Point(180, 0)
        Me.LCIBreak.Name = "LCIBreak"
        Me.LCIBreak.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIBreak.Size = New System.Drawing.Size(66, 66)
        Me.LCIBreak.Text = "Break"
        Me.LCIBreak.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBreak.TextVisible = False
        '
        'LCINext
        '
        Me.LCINext.Control = Me.NextStep
        Me.LCINext.CustomizationFormText = "LayoutControlItem1"
        Me.LCINext.Location = New System.Drawing.Point(114, 0)
        Me.LCINext.Name = "LCINext"
        Me.LCINext.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCINext.Size = New System.Drawing.Size(66, 66)
        Me.LCINext.Text = "LayoutControlItem1"
        Me.LCINext.TextSize = New System.Drawing.Size(0, 0)
        Me.LCINext.TextVisible = False
        '
        'LCISingleStep
        '
        Me.LCISingleStep.Control = Me.SingleBtn
        Me.LCISingleStep.Location = New System.Drawing.Point(0, 0)
        Me.LCISingleStep.MinSize = New System.Drawing.Size(77, 22)
        Me.LCISingleStep.Name = "LCISingleStep"
        Me.LCISingleStep.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 0)
        Me.LCISingleStep.Size = New System.Drawing.Size(114, 22)
        Me.LCISingleStep.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISingleStep.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISingleStep.TextVisible = False
        '
        'LCIFast
        '
        Me.LCIFast.Control = Me.FastBtn
        Me.LCIFast.CustomizationFormText = "LCISingleStep"
        Me.LCIFast.Location = New System.Drawing.Point(0, 44)
        Me.LCIFast.MaxSize = New System.Drawing.Size(0, 22)
        Me.LCIFast.MinSize = New System.Drawing.Size(114, 22)
        Me.LCIFast.Name = "LCIFast"
        Me.LCIFast.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCIFast.Size = New System.Drawing.Size(114, 22)
        Me.LCIFast.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIFast.Text = "LCISingleStep"
        Me.LCIFast.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIFast.TextVisible = False
        '
        'LCISingleStep1
        '
        Me.LCISingleStep1.Control = Me.ContinuosBtn
        Me.LCISingleStep1.CustomizationFormText = "LCISingleStep"
        Me.LCISingleStep1.Location = New System.Drawing.Point(0, 22)
        Me.LCISingleStep1.MaxSize = New System.Drawing.Size(0, 22)
        Me.LCISingleStep1.MinSize = New System.Drawing.Size(77, 22)
        Me.LCISingleStep1.Name = "LCISingleStep1"
        Me.LCISingleStep1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 1)
        Me.LCISingleStep1.Size = New System.Drawing.Size(114, 22)
        Me.LCISingleStep1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISingleStep1.Text = "LCISingleStep"
        Me.LCISingleStep1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISingleStep1.TextVisible = False
        '
        'InteractionForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 68)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "InteractionForm"
        Me.Text = "InteractionForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGStopCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStopCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVictimVis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterferenceEvent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterferenceExcess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVictimLink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBreak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINext, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISingleStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISingleStep1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents SingleBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCISingleStep As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NextStep As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Break As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCINext As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIBreak As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents VictimVisibility As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents VictimLink As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIVictimVis As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVictimLink As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents InterferenceExcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents InterferenceEvent As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIInterferenceEvent As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIInterferenceExcess As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents StopCriteria As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIStopCriteria As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGStopCriteria As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents FastBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIFast As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ContinuosBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISingleStep1 As DevExpress.XtraLayout.LayoutControlItem

End Class
