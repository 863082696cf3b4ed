<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LicenseManagerForm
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
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ButtonClose = New DevExpress.XtraEditors.SimpleButton()
        Me.TextLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonDeActivate = New DevExpress.XtraEditors.SimpleButton()
        Me.LCIActivate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIActivate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ButtonDeActivate)
        Me.LayoutControl1.Controls.Add(Me.TextLabel)
        Me.LayoutControl1.Controls.Add(Me.ButtonClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(428, 74)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIActivate, Me.LayoutControlItem2, Me.LCIClose})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(428, 74)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'ButtonClose
        '
        Me.ButtonClose.AllowFocus = False
        Me.ButtonClose.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonClose.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ButtonClose.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonClose.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ButtonClose.Appearance.Options.UseBackColor = True
        Me.ButtonClose.Appearance.Options.UseBorderColor = True
        Me.ButtonClose.Appearance.Options.UseFont = True
        Me.ButtonClose.Appearance.Options.UseForeColor = True
        Me.ButtonClose.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ButtonClose.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonClose.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonClose.AppearanceHovered.Options.UseBorderColor = True
        Me.ButtonClose.AppearanceHovered.Options.UseForeColor = True
        Me.ButtonClose.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonClose.AppearancePressed.Options.UseBorderColor = True
        Me.ButtonClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonClose.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ButtonClose.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ButtonClose.Location = New System.Drawing.Point(216, 2)
        Me.ButtonClose.MaximumSize = New System.Drawing.Size(20, 40)
        Me.ButtonClose.MinimumSize = New System.Drawing.Size(210, 40)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(210, 40)
        Me.ButtonClose.StyleController = Me.LayoutControl1
        Me.ButtonClose.TabIndex = 40
        Me.ButtonClose.Text = "CLOSE"
        Me.ButtonClose.ToolTip = "Open Satellite DB management window"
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
        Me.TextLabel.Location = New System.Drawing.Point(2, 46)
        Me.TextLabel.MaximumSize = New System.Drawing.Size(424, 25)
        Me.TextLabel.MinimumSize = New System.Drawing.Size(424, 25)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.Size = New System.Drawing.Size(424, 25)
        Me.TextLabel.StyleController = Me.LayoutControl1
        Me.TextLabel.TabIndex = 41
        Me.TextLabel.Text = "LabelControl1"
        '
        'ButtonDeActivate
        '
        Me.ButtonDeActivate.AllowFocus = False
        Me.ButtonDeActivate.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonDeActivate.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ButtonDeActivate.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonDeActivate.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ButtonDeActivate.Appearance.Options.UseBackColor = True
        Me.ButtonDeActivate.Appearance.Options.UseBorderColor = True
        Me.ButtonDeActivate.Appearance.Options.UseFont = True
        Me.ButtonDeActivate.Appearance.Options.UseForeColor = True
        Me.ButtonDeActivate.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ButtonDeActivate.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonDeActivate.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ButtonDeActivate.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonDeActivate.AppearanceHovered.Options.UseBorderColor = True
        Me.ButtonDeActivate.AppearanceHovered.Options.UseForeColor = True
        Me.ButtonDeActivate.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonDeActivate.AppearancePressed.Options.UseBorderColor = True
        Me.ButtonDeActivate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDeActivate.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ButtonDeActivate.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ButtonDeActivate.Location = New System.Drawing.Point(2, 2)
        Me.ButtonDeActivate.MaximumSize = New System.Drawing.Size(20, 40)
        Me.ButtonDeActivate.MinimumSize = New System.Drawing.Size(210, 40)
        Me.ButtonDeActivate.Name = "ButtonDeActivate"
        Me.ButtonDeActivate.Size = New System.Drawing.Size(210, 40)
        Me.ButtonDeActivate.StyleController = Me.LayoutControl1
        Me.ButtonDeActivate.TabIndex = 40
        Me.ButtonDeActivate.Text = "DEACTIVATE"
        Me.ButtonDeActivate.ToolTip = "It permits to de-activate the installed RFIATnet"
        '
        'LCIActivate
        '
        Me.LCIActivate.Control = Me.ButtonDeActivate
        Me.LCIActivate.CustomizationFormText = "LCISatDB"
        Me.LCIActivate.Location = New System.Drawing.Point(0, 0)
        Me.LCIActivate.Name = "LCIActivate"
        Me.LCIActivate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIActivate.Size = New System.Drawing.Size(214, 44)
        Me.LCIActivate.Text = "LCISatDB"
        Me.LCIActivate.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIActivate.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.TextLabel
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 44)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(428, 30)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCIClose
        '
        Me.LCIClose.Control = Me.ButtonClose
        Me.LCIClose.CustomizationFormText = "LCISatDB"
        Me.LCIClose.Location = New System.Drawing.Point(214, 0)
        Me.LCIClose.Name = "LCIClose"
        Me.LCIClose.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose.Size = New System.Drawing.Size(214, 44)
        Me.LCIClose.Text = "LCISatDB"
        Me.LCIClose.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose.TextVisible = False
        '
        'LicenseManagerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 74)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "LicenseManagerForm"
        Me.Text = "LICENSE MANAGER"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIActivate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ButtonDeActivate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ButtonClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIActivate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIClose As DevExpress.XtraLayout.LayoutControlItem
End Class
