<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupMgMMessageBox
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
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.TextLabel = New DevExpress.XtraEditors.LabelControl()
        Me.Button1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button2 = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.DetailsBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCISatDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIMemo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIDetailsBtn = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDetailsBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl1.Controls.Add(Me.TextLabel)
        Me.LayoutControl1.Controls.Add(Me.Button1)
        Me.LayoutControl1.Controls.Add(Me.Button2)
        Me.LayoutControl1.Controls.Add(Me.CancelBtn)
        Me.LayoutControl1.Controls.Add(Me.DetailsBtn)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(502, 298)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(2, 126)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MemoEdit1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.MemoEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.MemoEdit1.Properties.Appearance.Options.UseBorderColor = True
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.MemoEdit1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.MemoEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Size = New System.Drawing.Size(498, 106)
        Me.MemoEdit1.StyleController = Me.LayoutControl1
        Me.MemoEdit1.TabIndex = 42
        '
        'TextLabel
        '
        Me.TextLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextLabel.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.TextLabel.Appearance.Options.UseFont = True
        Me.TextLabel.Appearance.Options.UseForeColor = True
        Me.TextLabel.Appearance.Options.UseTextOptions = True
        Me.TextLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextLabel.Location = New System.Drawing.Point(10, 10)
        Me.TextLabel.MinimumSize = New System.Drawing.Size(482, 50)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.Size = New System.Drawing.Size(482, 50)
        Me.TextLabel.StyleController = Me.LayoutControl1
        Me.TextLabel.TabIndex = 41
        Me.TextLabel.Text = "LabelControl1"
        '
        'Button1
        '
        Me.Button1.AllowFocus = False
        Me.Button1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Button1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Button1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button1.Appearance.ForeColor = System.Drawing.Color.Snow
        Me.Button1.Appearance.Options.UseBackColor = True
        Me.Button1.Appearance.Options.UseBorderColor = True
        Me.Button1.Appearance.Options.UseFont = True
        Me.Button1.Appearance.Options.UseForeColor = True
        Me.Button1.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.Button1.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Button1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Button1.AppearanceHovered.Options.UseBackColor = True
        Me.Button1.AppearanceHovered.Options.UseBorderColor = True
        Me.Button1.AppearanceHovered.Options.UseForeColor = True
        Me.Button1.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.Button1.AppearancePressed.Options.UseBorderColor = True
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Button1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.Button1.Location = New System.Drawing.Point(44, 246)
        Me.Button1.MaximumSize = New System.Drawing.Size(10, 40)
        Me.Button1.MinimumSize = New System.Drawing.Size(150, 40)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 40)
        Me.Button1.StyleController = Me.LayoutControl1
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "OVERWRITE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SETUP FILE"
        Me.Button1.ToolTip = "Open Satellite DB management window"
        '
        'Button2
        '
        Me.Button2.AllowFocus = False
        Me.Button2.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Button2.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Button2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button2.Appearance.ForeColor = System.Drawing.Color.Snow
        Me.Button2.Appearance.Options.UseBackColor = True
        Me.Button2.Appearance.Options.UseBorderColor = True
        Me.Button2.Appearance.Options.UseFont = True
        Me.Button2.Appearance.Options.UseForeColor = True
        Me.Button2.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.Button2.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Button2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Button2.AppearanceHovered.Options.UseBackColor = True
        Me.Button2.AppearanceHovered.Options.UseBorderColor = True
        Me.Button2.AppearanceHovered.Options.UseForeColor = True
        Me.Button2.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.Button2.AppearancePressed.Options.UseBorderColor = True
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Button2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.Button2.Location = New System.Drawing.Point(208, 246)
        Me.Button2.MaximumSize = New System.Drawing.Size(110, 40)
        Me.Button2.MinimumSize = New System.Drawing.Size(150, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 40)
        Me.Button2.StyleController = Me.LayoutControl1
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "SAVE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN ANOTHER FILE"
        Me.Button2.ToolTip = "Open Satellite DB management window"
        '
        'CancelBtn
        '
        Me.CancelBtn.AllowFocus = False
        Me.CancelBtn.Appearance.BackColor = System.Drawing.Color.Maroon
        Me.CancelBtn.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CancelBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CancelBtn.Appearance.ForeColor = System.Drawing.Color.Snow
        Me.CancelBtn.Appearance.Options.UseBackColor = True
        Me.CancelBtn.Appearance.Options.UseBorderColor = True
        Me.CancelBtn.Appearance.Options.UseFont = True
        Me.CancelBtn.Appearance.Options.UseForeColor = True
        Me.CancelBtn.AppearanceHovered.BackColor = System.Drawing.Color.DarkRed
        Me.CancelBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CancelBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CancelBtn.AppearanceHovered.Options.UseBackColor = True
        Me.CancelBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.CancelBtn.AppearanceHovered.Options.UseForeColor = True
        Me.CancelBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.CancelBtn.AppearancePressed.Options.UseBorderColor = True
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CancelBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CancelBtn.Location = New System.Drawing.Point(383, 246)
        Me.CancelBtn.MaximumSize = New System.Drawing.Size(150, 40)
        Me.CancelBtn.MinimumSize = New System.Drawing.Size(75, 40)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 40)
        Me.CancelBtn.StyleController = Me.LayoutControl1
        Me.CancelBtn.TabIndex = 40
        Me.CancelBtn.Text = "CANCEL"
        Me.CancelBtn.ToolTip = "Open Satellite DB management window"
        '
        'DetailsBtn
        '
        Me.DetailsBtn.AllowFocus = False
        Me.DetailsBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.DetailsBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DetailsBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DetailsBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.DetailsBtn.Appearance.Options.UseBackColor = True
        Me.DetailsBtn.Appearance.Options.UseBorderColor = True
        Me.DetailsBtn.Appearance.Options.UseFont = True
        Me.DetailsBtn.Appearance.Options.UseForeColor = True
        Me.DetailsBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.DetailsBtn.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.DetailsBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DetailsBtn.AppearanceHovered.Options.UseBackColor = True
        Me.DetailsBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.DetailsBtn.AppearanceHovered.Options.UseForeColor = True
        Me.DetailsBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.DetailsBtn.AppearancePressed.Options.UseBorderColor = True
        Me.DetailsBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DetailsBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.DetailsBtn.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.DetailsBtn.ImageOptions.ImageUri.Uri = "Zoom;GrayScaled"
        Me.DetailsBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.DetailsBtn.Location = New System.Drawing.Point(44, 82)
        Me.DetailsBtn.MaximumSize = New System.Drawing.Size(40, 40)
        Me.DetailsBtn.MinimumSize = New System.Drawing.Size(410, 40)
        Me.DetailsBtn.Name = "DetailsBtn"
        Me.DetailsBtn.Size = New System.Drawing.Size(410, 40)
        Me.DetailsBtn.StyleController = Me.LayoutControl1
        Me.DetailsBtn.TabIndex = 40
        Me.DetailsBtn.Text = "SEE DETAILS"
        Me.DetailsBtn.ToolTip = "Open Satellite DB management window"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCISatDB1, Me.LCISatDB2, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.EmptySpaceItem4, Me.EmptySpaceItem5, Me.LayoutControlItem1, Me.LCISatDB3, Me.EmptySpaceItem6, Me.EmptySpaceItem7, Me.LCIMemo, Me.EmptySpaceItem3, Me.LCIDetailsBtn})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(502, 298)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCISatDB1
        '
        Me.LCISatDB1.Control = Me.Button1
        Me.LCISatDB1.CustomizationFormText = "LCISatDB"
        Me.LCISatDB1.Location = New System.Drawing.Point(42, 244)
        Me.LCISatDB1.Name = "LCISatDB1"
        Me.LCISatDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB1.Size = New System.Drawing.Size(154, 44)
        Me.LCISatDB1.Text = "LCISatDB"
        Me.LCISatDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB1.TextVisible = False
        '
        'LCISatDB2
        '
        Me.LCISatDB2.Control = Me.Button2
        Me.LCISatDB2.CustomizationFormText = "LCISatDB"
        Me.LCISatDB2.Location = New System.Drawing.Point(206, 244)
        Me.LCISatDB2.Name = "LCISatDB2"
        Me.LCISatDB2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB2.Size = New System.Drawing.Size(154, 44)
        Me.LCISatDB2.Text = "LCISatDB"
        Me.LCISatDB2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 244)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(42, 44)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(196, 244)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(10, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(10, 30)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(10, 44)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(460, 244)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(42, 30)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(42, 44)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 70)
        Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(502, 10)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(502, 10)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(502, 10)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TextLabel
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(502, 70)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 10, 10, 10)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(502, 70)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCISatDB3
        '
        Me.LCISatDB3.Control = Me.CancelBtn
        Me.LCISatDB3.CustomizationFormText = "LCISatDB"
        Me.LCISatDB3.Location = New System.Drawing.Point(381, 244)
        Me.LCISatDB3.Name = "LCISatDB3"
        Me.LCISatDB3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB3.Size = New System.Drawing.Size(79, 44)
        Me.LCISatDB3.Text = "LCISatDB"
        Me.LCISatDB3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB3.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 288)
        Me.EmptySpaceItem6.MaxSize = New System.Drawing.Size(502, 10)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(502, 10)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(502, 10)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(360, 244)
        Me.EmptySpaceItem7.MaxSize = New System.Drawing.Size(21, 0)
        Me.EmptySpaceItem7.MinSize = New System.Drawing.Size(21, 30)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(21, 44)
        Me.EmptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIMemo
        '
        Me.LCIMemo.Control = Me.MemoEdit1
        Me.LCIMemo.Location = New System.Drawing.Point(0, 124)
        Me.LCIMemo.Name = "LCIMemo"
        Me.LCIMemo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMemo.Size = New System.Drawing.Size(502, 110)
        Me.LCIMemo.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMemo.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 234)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(502, 10)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(502, 10)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(502, 10)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIDetailsBtn
        '
        Me.LCIDetailsBtn.Control = Me.DetailsBtn
        Me.LCIDetailsBtn.CustomizationFormText = "LCISatDB"
        Me.LCIDetailsBtn.Location = New System.Drawing.Point(0, 80)
        Me.LCIDetailsBtn.MaxSize = New System.Drawing.Size(502, 44)
        Me.LCIDetailsBtn.MinSize = New System.Drawing.Size(502, 44)
        Me.LCIDetailsBtn.Name = "LCIDetailsBtn"
        Me.LCIDetailsBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(44, 44, 2, 2)
        Me.LCIDetailsBtn.Size = New System.Drawing.Size(502, 44)
        Me.LCIDetailsBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDetailsBtn.Text = "LCISatDB"
        Me.LCIDetailsBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIDetailsBtn.TextVisible = False
        '
        'SetupMgMMessageBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 298)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "SetupMgMMessageBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDetailsBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Button1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Button2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CancelBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LCIMemo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DetailsBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIDetailsBtn As DevExpress.XtraLayout.LayoutControlItem
End Class
