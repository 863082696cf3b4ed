<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LinkTopForm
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
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ExportTxt = New DevExpress.XtraEditors.SimpleButton()
        Me.ChooseInterferer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.InfoLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LCStatus = New DevExpress.XtraEditors.LabelControl()
        Me.Print = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCICombo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInfoLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ChooseInterferer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInfoLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ExportTxt)
        Me.LayoutControl1.Controls.Add(Me.ChooseInterferer)
        Me.LayoutControl1.Controls.Add(Me.InfoLabel)
        Me.LayoutControl1.Controls.Add(Me.LCStatus)
        Me.LayoutControl1.Controls.Add(Me.Print)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1004, 30)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ExportTxt
        '
        Me.ExportTxt.AllowFocus = False
        Me.ExportTxt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ExportTxt.Appearance.BorderColor = System.Drawing.Color.White
        Me.ExportTxt.Appearance.ForeColor = System.Drawing.Color.White
        Me.ExportTxt.Appearance.Options.UseBackColor = True
        Me.ExportTxt.Appearance.Options.UseBorderColor = True
        Me.ExportTxt.Appearance.Options.UseForeColor = True
        Me.ExportTxt.AppearanceHovered.BackColor = System.Drawing.Color.White
        Me.ExportTxt.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.ExportTxt.AppearanceHovered.ForeColor = System.Drawing.Color.SlateGray
        Me.ExportTxt.AppearanceHovered.Options.UseBackColor = True
        Me.ExportTxt.AppearanceHovered.Options.UseBorderColor = True
        Me.ExportTxt.AppearanceHovered.Options.UseForeColor = True
        Me.ExportTxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExportTxt.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ExportTxt.ImageOptions.ImageUri.Uri = "ExportFile;Size16x16;GrayScaled"
        Me.ExportTxt.Location = New System.Drawing.Point(946, 2)
        Me.ExportTxt.MaximumSize = New System.Drawing.Size(26, 26)
        Me.ExportTxt.MinimumSize = New System.Drawing.Size(26, 26)
        Me.ExportTxt.Name = "ExportTxt"
        Me.ExportTxt.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.ExportTxt.Size = New System.Drawing.Size(26, 26)
        Me.ExportTxt.StyleController = Me.LayoutControl1
        Me.ExportTxt.TabIndex = 19
        '
        'ChooseInterferer
        '
        Me.ChooseInterferer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChooseInterferer.EditValue = "Choose Interferer"
        Me.ChooseInterferer.Location = New System.Drawing.Point(306, 3)
        Me.ChooseInterferer.MaximumSize = New System.Drawing.Size(220, 24)
        Me.ChooseInterferer.MinimumSize = New System.Drawing.Size(220, 24)
        Me.ChooseInterferer.Name = "ChooseInterferer"
        Me.ChooseInterferer.Properties.AllowDropDownWhenReadOnly = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChooseInterferer.Properties.AllowFocused = False
        Me.ChooseInterferer.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.Appearance.Options.UseBorderColor = True
        Me.ChooseInterferer.Properties.Appearance.Options.UseForeColor = True
        Me.ChooseInterferer.Properties.Appearance.Options.UseTextOptions = True
        Me.ChooseInterferer.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChooseInterferer.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ChooseInterferer.Properties.AppearanceReadOnly.BorderColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ChooseInterferer.Properties.AppearanceReadOnly.Options.UseBorderColor = True
        Me.ChooseInterferer.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.ChooseInterferer.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.ChooseInterferer.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChooseInterferer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.ChooseInterferer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ChooseInterferer.Size = New System.Drawing.Size(220, 24)
        Me.ChooseInterferer.StyleController = Me.LayoutControl1
        Me.ChooseInterferer.TabIndex = 18
        '
        'InfoLabel
        '
        Me.InfoLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.InfoLabel.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InfoLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLabel.Appearance.ForeColor = System.Drawing.Color.White
        Me.InfoLabel.Appearance.Options.UseBackColor = True
        Me.InfoLabel.Appearance.Options.UseBorderColor = True
        Me.InfoLabel.Appearance.Options.UseFont = True
        Me.InfoLabel.Appearance.Options.UseForeColor = True
        Me.InfoLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.InfoLabel.Location = New System.Drawing.Point(2, 2)
        Me.InfoLabel.MaximumSize = New System.Drawing.Size(300, 20)
        Me.InfoLabel.MinimumSize = New System.Drawing.Size(300, 26)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(300, 26)
        Me.InfoLabel.StyleController = Me.LayoutControl1
        Me.InfoLabel.TabIndex = 4
        Me.InfoLabel.Text = "LabelControl1"
        '
        'LCStatus
        '
        Me.LCStatus.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.LCStatus.Appearance.ForeColor = System.Drawing.Color.White
        Me.LCStatus.Appearance.Options.UseFont = True
        Me.LCStatus.Appearance.Options.UseForeColor = True
        Me.LCStatus.Appearance.Options.UseTextOptions = True
        Me.LCStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCStatus.Location = New System.Drawing.Point(530, 2)
        Me.LCStatus.MaximumSize = New System.Drawing.Size(628, 20)
        Me.LCStatus.MinimumSize = New System.Drawing.Size(364, 26)
        Me.LCStatus.Name = "LCStatus"
        Me.LCStatus.Size = New System.Drawing.Size(412, 26)
        Me.LCStatus.StyleController = Me.LayoutControl1
        Me.LCStatus.TabIndex = 4
        Me.LCStatus.Text = "LabelControl1"
        '
        'Print
        '
        Me.Print.AllowFocus = False
        Me.Print.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Print.Appearance.BorderColor = System.Drawing.Color.White
        Me.Print.Appearance.ForeColor = System.Drawing.Color.White
        Me.Print.Appearance.Options.UseBackColor = True
        Me.Print.Appearance.Options.UseBorderColor = True
        Me.Print.Appearance.Options.UseForeColor = True
        Me.Print.AppearanceHovered.BackColor = System.Drawing.Color.White
        Me.Print.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.Print.AppearanceHovered.ForeColor = System.Drawing.Color.SlateGray
        Me.Print.AppearanceHovered.Options.UseBackColor = True
        Me.Print.AppearanceHovered.Options.UseBorderColor = True
        Me.Print.AppearanceHovered.Options.UseForeColor = True
        Me.Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print.ImageOptions.ImageUri.Uri = "Print;Size16x16;GrayScaled"
        Me.Print.Location = New System.Drawing.Point(976, 2)
        Me.Print.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print.MinimumSize = New System.Drawing.Size(26, 26)
        Me.Print.Name = "Print"
        Me.Print.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print.Size = New System.Drawing.Size(26, 26)
        Me.Print.StyleController = Me.LayoutControl1
        Me.Print.TabIndex = 19
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCICombo, Me.LCIInfoLabel, Me.LCIStatus, Me.LayoutControlItem2, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1004, 30)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCICombo
        '
        Me.LCICombo.Control = Me.ChooseInterferer
        Me.LCICombo.Location = New System.Drawing.Point(304, 0)
        Me.LCICombo.Name = "LCICombo"
        Me.LCICombo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 3, 3)
        Me.LCICombo.Size = New System.Drawing.Size(224, 30)
        Me.LCICombo.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICombo.TextVisible = False
        '
        'LCIInfoLabel
        '
        Me.LCIInfoLabel.Control = Me.InfoLabel
        Me.LCIInfoLabel.CustomizationFormText = "Simulation Step:"
        Me.LCIInfoLabel.Location = New System.Drawing.Point(0, 0)
        Me.LCIInfoLabel.MaxSize = New System.Drawing.Size(304, 22)
        Me.LCIInfoLabel.MinSize = New System.Drawing.Size(304, 20)
        Me.LCIInfoLabel.Name = "LCIInfoLabel"
        Me.LCIInfoLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInfoLabel.Size = New System.Drawing.Size(304, 30)
        Me.LCIInfoLabel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInfoLabel.Text = "Step Number:"
        Me.LCIInfoLabel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInfoLabel.TextVisible = False
        '
        'LCIStatus
        '
        Me.LCIStatus.Control = Me.LCStatus
        Me.LCIStatus.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIStatus.CustomizationFormText = "Simulation Step:"
        Me.LCIStatus.Location = New System.Drawing.Point(528, 0)
        Me.LCIStatus.MaxSize = New System.Drawing.Size(0, 22)
        Me.LCIStatus.MinSize = New System.Drawing.Size(140, 20)
        Me.LCIStatus.Name = "LCIStatus"
        Me.LCIStatus.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIStatus.Size = New System.Drawing.Size(416, 30)
        Me.LCIStatus.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIStatus.Text = "Current Status:"
        Me.LCIStatus.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIStatus.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.Print
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(974, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(30, 30)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ExportTxt
        Me.LayoutControlItem1.Location = New System.Drawing.Point(944, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(30, 30)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LinkTopForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 30)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "LinkTopForm"
        Me.Text = "LinkTopForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ChooseInterferer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInfoLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents InfoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChooseInterferer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCICombo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIInfoLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ExportTxt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Print As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
End Class
