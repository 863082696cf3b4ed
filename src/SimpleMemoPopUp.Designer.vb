<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SimpleMemoPopUp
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
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MemoEdit11 = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.OKBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LCISatDB2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelControl221 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelControl2211 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.MemoEdit11)
        Me.LayoutControl1.Controls.Add(Me.OKBtn)
        Me.LayoutControl1.Controls.Add(Me.LabelControl221)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2211)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(560, 268)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Root
        '
        Me.Root.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.Root.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.Root.AppearanceGroup.Options.UseBackColor = True
        Me.Root.AppearanceGroup.Options.UseBorderColor = True
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LCISatDB2, Me.LayoutControlItem1, Me.LayoutControlItem4})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(560, 268)
        Me.Root.TextVisible = False
        '
        'MemoEdit11
        '
        Me.MemoEdit11.EditValue = "TEST"
        Me.MemoEdit11.Location = New System.Drawing.Point(6, 27)
        Me.MemoEdit11.MinimumSize = New System.Drawing.Size(0, 92)
        Me.MemoEdit11.Name = "MemoEdit11"
        Me.MemoEdit11.Properties.AllowFocused = False
        Me.MemoEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MemoEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.MemoEdit11.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.MemoEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.MemoEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MemoEdit11.Properties.ReadOnly = True
        Me.MemoEdit11.Properties.UseReadOnlyAppearance = False
        Me.MemoEdit11.Size = New System.Drawing.Size(548, 166)
        Me.MemoEdit11.StyleController = Me.LayoutControl1
        Me.MemoEdit11.TabIndex = 43
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.MemoEdit11
        Me.LayoutControlItem3.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 20)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 6, 6)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(558, 178)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'OKBtn
        '
        Me.OKBtn.AllowFocus = False
        Me.OKBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.OKBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.OKBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.OKBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.OKBtn.Appearance.Options.UseBackColor = True
        Me.OKBtn.Appearance.Options.UseBorderColor = True
        Me.OKBtn.Appearance.Options.UseFont = True
        Me.OKBtn.Appearance.Options.UseForeColor = True
        Me.OKBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.OKBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.OKBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.OKBtn.AppearanceHovered.Options.UseBackColor = True
        Me.OKBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.OKBtn.AppearanceHovered.Options.UseForeColor = True
        Me.OKBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.OKBtn.AppearancePressed.Options.UseBorderColor = True
        Me.OKBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OKBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.OKBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.OKBtn.Location = New System.Drawing.Point(203, 201)
        Me.OKBtn.MaximumSize = New System.Drawing.Size(100, 40)
        Me.OKBtn.MinimumSize = New System.Drawing.Size(154, 40)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.Size = New System.Drawing.Size(154, 40)
        Me.OKBtn.StyleController = Me.LayoutControl1
        Me.OKBtn.TabIndex = 40
        Me.OKBtn.Text = "OK"
        '
        'LCISatDB2
        '
        Me.LCISatDB2.Control = Me.OKBtn
        Me.LCISatDB2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCISatDB2.CustomizationFormText = "LCISatDB"
        Me.LCISatDB2.Location = New System.Drawing.Point(0, 198)
        Me.LCISatDB2.Name = "LCISatDB2"
        Me.LCISatDB2.Padding = New DevExpress.XtraLayout.Utils.Padding(202, 2, 2, 2)
        Me.LCISatDB2.Size = New System.Drawing.Size(558, 44)
        Me.LCISatDB2.Text = "LCISatDB"
        Me.LCISatDB2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB2.TextVisible = False
        '
        'LabelControl221
        '
        Me.LabelControl221.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LabelControl221.Appearance.Options.UseBackColor = True
        Me.LabelControl221.Location = New System.Drawing.Point(1, 247)
        Me.LabelControl221.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl221.MinimumSize = New System.Drawing.Size(558, 20)
        Me.LabelControl221.Name = "LabelControl221"
        Me.LabelControl221.Size = New System.Drawing.Size(558, 20)
        Me.LabelControl221.StyleController = Me.LayoutControl1
        Me.LabelControl221.TabIndex = 42
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl221
        Me.LayoutControlItem1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 242)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 4, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(558, 24)
        Me.LayoutControlItem1.Text = "LayoutControlItem2"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LabelControl2211
        '
        Me.LabelControl2211.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LabelControl2211.Appearance.Options.UseBackColor = True
        Me.LabelControl2211.Location = New System.Drawing.Point(1, 1)
        Me.LabelControl2211.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl2211.MinimumSize = New System.Drawing.Size(558, 20)
        Me.LabelControl2211.Name = "LabelControl2211"
        Me.LabelControl2211.Size = New System.Drawing.Size(558, 20)
        Me.LabelControl2211.StyleController = Me.LayoutControl1
        Me.LabelControl2211.TabIndex = 42
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl2211
        Me.LayoutControlItem4.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(558, 20)
        Me.LayoutControlItem4.Text = "LayoutControlItem2"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'SimpleMemoPopUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 268)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "SimpleMemoPopUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SimpleMemoPopUp"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents MemoEdit11 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents OKBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl221 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl2211 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
