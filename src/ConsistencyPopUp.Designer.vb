<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConsistencyPopUp
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ButtonOK = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox = New DevExpress.XtraEditors.MemoEdit()
        Me.TextLabel = New DevExpress.XtraEditors.LabelControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBox = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIbutton = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.TextBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIbutton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.BackColor = System.Drawing.Color.White
        Me.LayoutControl1.Controls.Add(Me.ButtonOK)
        Me.LayoutControl1.Controls.Add(Me.TextBox)
        Me.LayoutControl1.Controls.Add(Me.TextLabel)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(806, 321)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ButtonOK
        '
        Me.ButtonOK.AllowFocus = False
        Me.ButtonOK.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonOK.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ButtonOK.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonOK.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ButtonOK.Appearance.Options.UseBackColor = True
        Me.ButtonOK.Appearance.Options.UseBorderColor = True
        Me.ButtonOK.Appearance.Options.UseFont = True
        Me.ButtonOK.Appearance.Options.UseForeColor = True
        Me.ButtonOK.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ButtonOK.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonOK.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ButtonOK.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonOK.AppearanceHovered.Options.UseBorderColor = True
        Me.ButtonOK.AppearanceHovered.Options.UseForeColor = True
        Me.ButtonOK.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonOK.AppearancePressed.Options.UseBorderColor = True
        Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ButtonOK.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.ButtonOK.Location = New System.Drawing.Point(285, 267)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonOK.MaximumSize = New System.Drawing.Size(23, 49)
        Me.ButtonOK.MinimumSize = New System.Drawing.Size(233, 49)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(233, 49)
        Me.ButtonOK.StyleController = Me.LayoutControl1
        Me.ButtonOK.TabIndex = 40
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.ToolTip = "Open Satellite DB management window"
        '
        'TextBox
        '
        Me.TextBox.Location = New System.Drawing.Point(6, 69)
        Me.TextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox.Name = "TextBox"
        Me.TextBox.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextBox.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TextBox.Properties.Appearance.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.Properties.Appearance.Options.UseBackColor = True
        Me.TextBox.Properties.Appearance.Options.UseBorderColor = True
        Me.TextBox.Properties.Appearance.Options.UseFont = True
        Me.TextBox.Properties.Appearance.Options.UseTextOptions = True
        Me.TextBox.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.TextBox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextBox.Properties.ReadOnly = True
        Me.TextBox.Size = New System.Drawing.Size(794, 190)
        Me.TextBox.StyleController = Me.LayoutControl1
        Me.TextBox.TabIndex = 41
        '
        'TextLabel
        '
        Me.TextLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextLabel.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.TextLabel.Appearance.Options.UseFont = True
        Me.TextLabel.Appearance.Options.UseForeColor = True
        Me.TextLabel.Appearance.Options.UseTextOptions = True
        Me.TextLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextLabel.Location = New System.Drawing.Point(50, 12)
        Me.TextLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextLabel.MaximumSize = New System.Drawing.Size(700, 49)
        Me.TextLabel.MinimumSize = New System.Drawing.Size(700, 49)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.Size = New System.Drawing.Size(700, 49)
        Me.TextLabel.StyleController = Me.LayoutControl1
        Me.TextLabel.TabIndex = 41
        Me.TextLabel.Text = "Warning! One or more unconsistencies found on setfile."
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup1})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(806, 321)
        Me.Root.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LCIBox, Me.LCIbutton})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(806, 321)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TextLabel
        Me.LayoutControlItem1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(50, 2, 12, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(806, 63)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCIBox
        '
        Me.LCIBox.Control = Me.TextBox
        Me.LCIBox.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIBox.CustomizationFormText = "LayoutControlItem1"
        Me.LCIBox.Location = New System.Drawing.Point(0, 63)
        Me.LCIBox.Name = "LCIBox"
        Me.LCIBox.Size = New System.Drawing.Size(806, 202)
        Me.LCIBox.Text = "LayoutControlItem1"
        Me.LCIBox.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBox.TextVisible = False
        '
        'LCIbutton
        '
        Me.LCIbutton.Control = Me.ButtonOK
        Me.LCIbutton.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIbutton.CustomizationFormText = "LCISatDB"
        Me.LCIbutton.Location = New System.Drawing.Point(0, 265)
        Me.LCIbutton.Name = "LCIbutton"
        Me.LCIbutton.Padding = New DevExpress.XtraLayout.Utils.Padding(285, 241, 2, 5)
        Me.LCIbutton.Size = New System.Drawing.Size(806, 56)
        Me.LCIbutton.Text = "LCISatDB"
        Me.LCIbutton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIbutton.TextVisible = False
        '
        'ConsistencyPopUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(806, 321)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.[Default]
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Office 2019 Colorful"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ConsistencyPopUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Warning"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.TextBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIbutton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ButtonOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextBox As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIbutton As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIBox As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
