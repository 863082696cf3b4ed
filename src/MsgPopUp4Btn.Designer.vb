<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MsgPopUp4Btn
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
        Me.Button1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label = New DevExpress.XtraEditors.LabelControl()
        Me.Button2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button4 = New DevExpress.XtraEditors.SimpleButton()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIBtn1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBtn2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBtn3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBtn4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelControl221 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelControl2211 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBtn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBtn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBtn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBtn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.Button1)
        Me.LayoutControl1.Controls.Add(Me.Label)
        Me.LayoutControl1.Controls.Add(Me.Button2)
        Me.LayoutControl1.Controls.Add(Me.Button3)
        Me.LayoutControl1.Controls.Add(Me.Button4)
        Me.LayoutControl1.Controls.Add(Me.LabelControl221)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2211)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(565, 220)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Button1
        '
        Me.Button1.AllowFocus = False
        Me.Button1.Appearance.BackColor = System.Drawing.Color.White
        Me.Button1.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Button1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Button1.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Button1.Appearance.Options.UseBackColor = True
        Me.Button1.Appearance.Options.UseBorderColor = True
        Me.Button1.Appearance.Options.UseFont = True
        Me.Button1.Appearance.Options.UseForeColor = True
        Me.Button1.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Button1.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Button1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Button1.AppearanceHovered.Options.UseBackColor = True
        Me.Button1.AppearanceHovered.Options.UseBorderColor = True
        Me.Button1.AppearanceHovered.Options.UseForeColor = True
        Me.Button1.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.Button1.AppearancePressed.Options.UseBorderColor = True
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Button1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(11, 151)
        Me.Button1.MaximumSize = New System.Drawing.Size(100, 40)
        Me.Button1.MinimumSize = New System.Drawing.Size(120, 40)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 40)
        Me.Button1.StyleController = Me.LayoutControl1
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "ALL"
        '
        'Label
        '
        Me.Label.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Label.Appearance.Options.UseFont = True
        Me.Label.Appearance.Options.UseForeColor = True
        Me.Label.Appearance.Options.UseTextOptions = True
        Me.Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label.Location = New System.Drawing.Point(3, 23)
        Me.Label.MaximumSize = New System.Drawing.Size(560, 124)
        Me.Label.MinimumSize = New System.Drawing.Size(559, 124)
        Me.Label.Name = "Label"
        Me.Label.Size = New System.Drawing.Size(559, 124)
        Me.Label.StyleController = Me.LayoutControl1
        Me.Label.TabIndex = 41
        Me.Label.Text = "Label"
        '
        'Button2
        '
        Me.Button2.AllowFocus = False
        Me.Button2.Appearance.BackColor = System.Drawing.Color.White
        Me.Button2.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Button2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Button2.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Button2.Appearance.Options.UseBackColor = True
        Me.Button2.Appearance.Options.UseBorderColor = True
        Me.Button2.Appearance.Options.UseFont = True
        Me.Button2.Appearance.Options.UseForeColor = True
        Me.Button2.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Button2.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Button2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Button2.AppearanceHovered.Options.UseBackColor = True
        Me.Button2.AppearanceHovered.Options.UseBorderColor = True
        Me.Button2.AppearanceHovered.Options.UseForeColor = True
        Me.Button2.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.Button2.AppearancePressed.Options.UseBorderColor = True
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Button2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(151, 151)
        Me.Button2.MaximumSize = New System.Drawing.Size(100, 40)
        Me.Button2.MinimumSize = New System.Drawing.Size(120, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 40)
        Me.Button2.StyleController = Me.LayoutControl1
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "AGGREGATED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[total + subsets]"
        '
        'Button3
        '
        Me.Button3.AllowFocus = False
        Me.Button3.Appearance.BackColor = System.Drawing.Color.White
        Me.Button3.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Button3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Button3.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Button3.Appearance.Options.UseBackColor = True
        Me.Button3.Appearance.Options.UseBorderColor = True
        Me.Button3.Appearance.Options.UseFont = True
        Me.Button3.Appearance.Options.UseForeColor = True
        Me.Button3.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Button3.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Button3.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Button3.AppearanceHovered.Options.UseBackColor = True
        Me.Button3.AppearanceHovered.Options.UseBorderColor = True
        Me.Button3.AppearanceHovered.Options.UseForeColor = True
        Me.Button3.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.Button3.AppearancePressed.Options.UseBorderColor = True
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Button3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(291, 151)
        Me.Button3.MaximumSize = New System.Drawing.Size(100, 40)
        Me.Button3.MinimumSize = New System.Drawing.Size(120, 40)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 40)
        Me.Button3.StyleController = Me.LayoutControl1
        Me.Button3.TabIndex = 40
        Me.Button3.Text = "AGGREGATED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[only subsets]"
        '
        'Button4
        '
        Me.Button4.AllowFocus = False
        Me.Button4.Appearance.BackColor = System.Drawing.Color.White
        Me.Button4.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Button4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Button4.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Button4.Appearance.Options.UseBackColor = True
        Me.Button4.Appearance.Options.UseBorderColor = True
        Me.Button4.Appearance.Options.UseFont = True
        Me.Button4.Appearance.Options.UseForeColor = True
        Me.Button4.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Button4.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Button4.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Button4.AppearanceHovered.Options.UseBackColor = True
        Me.Button4.AppearanceHovered.Options.UseBorderColor = True
        Me.Button4.AppearanceHovered.Options.UseForeColor = True
        Me.Button4.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.Button4.AppearancePressed.Options.UseBorderColor = True
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Button4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(431, 151)
        Me.Button4.MaximumSize = New System.Drawing.Size(100, 40)
        Me.Button4.MinimumSize = New System.Drawing.Size(120, 40)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 40)
        Me.Button4.StyleController = Me.LayoutControl1
        Me.Button4.TabIndex = 40
        Me.Button4.Text = "AGGREGATED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[total only]"
        '
        'Root
        '
        Me.Root.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.Root.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.Root.AppearanceGroup.Options.UseBackColor = True
        Me.Root.AppearanceGroup.Options.UseBorderColor = True
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIBtn1, Me.LayoutControlItem1, Me.LCIBtn2, Me.LCIBtn3, Me.LCIBtn4, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.EmptySpaceItem1})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(565, 220)
        Me.Root.TextVisible = False
        '
        'LCIBtn1
        '
        Me.LCIBtn1.Control = Me.Button1
        Me.LCIBtn1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIBtn1.CustomizationFormText = "LCIBtn1"
        Me.LCIBtn1.Location = New System.Drawing.Point(0, 148)
        Me.LCIBtn1.Name = "LCIBtn1"
        Me.LCIBtn1.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 10, 2, 2)
        Me.LCIBtn1.Size = New System.Drawing.Size(140, 44)
        Me.LCIBtn1.Text = "LCISatDB"
        Me.LCIBtn1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBtn1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.Label
        Me.LayoutControlItem1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 20)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(563, 128)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCIBtn2
        '
        Me.LCIBtn2.Control = Me.Button2
        Me.LCIBtn2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIBtn2.CustomizationFormText = "LCISatDB"
        Me.LCIBtn2.Location = New System.Drawing.Point(140, 148)
        Me.LCIBtn2.Name = "LCIBtn2"
        Me.LCIBtn2.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 10, 2, 2)
        Me.LCIBtn2.Size = New System.Drawing.Size(140, 44)
        Me.LCIBtn2.Text = "LCISatDB"
        Me.LCIBtn2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBtn2.TextVisible = False
        '
        'LCIBtn3
        '
        Me.LCIBtn3.Control = Me.Button3
        Me.LCIBtn3.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIBtn3.CustomizationFormText = "LCISatDB"
        Me.LCIBtn3.Location = New System.Drawing.Point(280, 148)
        Me.LCIBtn3.Name = "LCIBtn3"
        Me.LCIBtn3.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 10, 2, 2)
        Me.LCIBtn3.Size = New System.Drawing.Size(140, 44)
        Me.LCIBtn3.Text = "LCISatDB"
        Me.LCIBtn3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBtn3.TextVisible = False
        '
        'LCIBtn4
        '
        Me.LCIBtn4.Control = Me.Button4
        Me.LCIBtn4.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIBtn4.CustomizationFormText = "LCISatDB"
        Me.LCIBtn4.Location = New System.Drawing.Point(420, 148)
        Me.LCIBtn4.Name = "LCIBtn4"
        Me.LCIBtn4.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 10, 2, 2)
        Me.LCIBtn4.Size = New System.Drawing.Size(143, 44)
        Me.LCIBtn4.Text = "LCISatDB"
        Me.LCIBtn4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBtn4.TextVisible = False
        '
        'LabelControl221
        '
        Me.LabelControl221.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LabelControl221.Appearance.Options.UseBackColor = True
        Me.LabelControl221.Location = New System.Drawing.Point(1, 199)
        Me.LabelControl221.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl221.MinimumSize = New System.Drawing.Size(563, 20)
        Me.LabelControl221.Name = "LabelControl221"
        Me.LabelControl221.Size = New System.Drawing.Size(563, 20)
        Me.LabelControl221.StyleController = Me.LayoutControl1
        Me.LabelControl221.TabIndex = 42
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl221
        Me.LayoutControlItem2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 198)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(563, 20)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LabelControl2211
        '
        Me.LabelControl2211.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LabelControl2211.Appearance.Options.UseBackColor = True
        Me.LabelControl2211.Location = New System.Drawing.Point(1, 1)
        Me.LabelControl2211.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl2211.MinimumSize = New System.Drawing.Size(563, 20)
        Me.LabelControl2211.Name = "LabelControl2211"
        Me.LabelControl2211.Size = New System.Drawing.Size(563, 20)
        Me.LabelControl2211.StyleController = Me.LayoutControl1
        Me.LabelControl2211.TabIndex = 42
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl2211
        Me.LayoutControlItem3.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(563, 20)
        Me.LayoutControlItem3.Text = "LayoutControlItem2"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 192)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(108, 6)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(563, 6)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'MsgPopUp4Btn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(565, 220)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MsgPopUp4Btn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "MsgPopUp4Btn"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBtn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBtn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBtn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBtn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Button1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIBtn1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Button2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIBtn2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIBtn3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIBtn4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl221 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2211 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
