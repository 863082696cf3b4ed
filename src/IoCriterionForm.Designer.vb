<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IoCriterionForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Io2 = New DevExpress.XtraEditors.TextEdit()
        Me.P2 = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New DevExpress.XtraEditors.TextEdit()
        Me.ActivateButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DeActivateBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGCriterion2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIIo2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIP2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCII1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB2 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Io2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGCriterion2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.Io2)
        Me.LayoutControl1.Controls.Add(Me.P2)
        Me.LayoutControl1.Controls.Add(Me.Label2)
        Me.LayoutControl1.Controls.Add(Me.ActivateButton)
        Me.LayoutControl1.Controls.Add(Me.DeActivateBtn)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(256, 162)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(250, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "ADDITIONAL Io CRITERION"
        '
        'Io2
        '
        Me.Io2.EditValue = -190.0!
        Me.Io2.Location = New System.Drawing.Point(5, 82)
        Me.Io2.MaximumSize = New System.Drawing.Size(121, 0)
        Me.Io2.MinimumSize = New System.Drawing.Size(121, 0)
        Me.Io2.Name = "Io2"
        Me.Io2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Io2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Io2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Io2.Properties.Appearance.Options.UseBackColor = True
        Me.Io2.Properties.Appearance.Options.UseBorderColor = True
        Me.Io2.Properties.Appearance.Options.UseForeColor = True
        Me.Io2.Properties.Appearance.Options.UseTextOptions = True
        Me.Io2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Io2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Io2.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.Io2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.Io2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Io2.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Io2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Io2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Io2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.Io2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Io2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Io2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Io2.Size = New System.Drawing.Size(121, 20)
        Me.Io2.StyleController = Me.LayoutControl1
        Me.Io2.TabIndex = 20
        '
        'P2
        '
        Me.P2.EditValue = -190.0!
        Me.P2.Location = New System.Drawing.Point(130, 82)
        Me.P2.MaximumSize = New System.Drawing.Size(121, 0)
        Me.P2.MinimumSize = New System.Drawing.Size(121, 0)
        Me.P2.Name = "P2"
        Me.P2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.P2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.P2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.P2.Properties.Appearance.Options.UseBackColor = True
        Me.P2.Properties.Appearance.Options.UseBorderColor = True
        Me.P2.Properties.Appearance.Options.UseForeColor = True
        Me.P2.Properties.Appearance.Options.UseTextOptions = True
        Me.P2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.P2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.P2.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.P2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.P2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.P2.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.P2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.P2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.P2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.P2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.P2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.P2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.P2.Size = New System.Drawing.Size(121, 20)
        Me.P2.StyleController = Me.LayoutControl1
        Me.P2.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.EditValue = -190.0!
        Me.Label2.Location = New System.Drawing.Point(5, 42)
        Me.Label2.MaximumSize = New System.Drawing.Size(121, 0)
        Me.Label2.MinimumSize = New System.Drawing.Size(246, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Label2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Label2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label2.Properties.Appearance.Options.UseBackColor = True
        Me.Label2.Properties.Appearance.Options.UseBorderColor = True
        Me.Label2.Properties.Appearance.Options.UseForeColor = True
        Me.Label2.Properties.Appearance.Options.UseTextOptions = True
        Me.Label2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Label2.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.Label2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.Label2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Label2.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Label2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Label2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.Label2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Label2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Label2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Label2.Size = New System.Drawing.Size(246, 20)
        Me.Label2.StyleController = Me.LayoutControl1
        Me.Label2.TabIndex = 20
        '
        'ActivateButton
        '
        Me.ActivateButton.AllowFocus = False
        Me.ActivateButton.Appearance.BackColor = System.Drawing.Color.White
        Me.ActivateButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ActivateButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ActivateButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ActivateButton.Appearance.Options.UseBackColor = True
        Me.ActivateButton.Appearance.Options.UseBorderColor = True
        Me.ActivateButton.Appearance.Options.UseFont = True
        Me.ActivateButton.Appearance.Options.UseForeColor = True
        Me.ActivateButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ActivateButton.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ActivateButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ActivateButton.AppearanceHovered.Options.UseBackColor = True
        Me.ActivateButton.AppearanceHovered.Options.UseBorderColor = True
        Me.ActivateButton.AppearanceHovered.Options.UseForeColor = True
        Me.ActivateButton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.ActivateButton.AppearancePressed.Options.UseBorderColor = True
        Me.ActivateButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActivateButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ActivateButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.ActivateButton.Location = New System.Drawing.Point(2, 120)
        Me.ActivateButton.MaximumSize = New System.Drawing.Size(20, 40)
        Me.ActivateButton.MinimumSize = New System.Drawing.Size(124, 40)
        Me.ActivateButton.Name = "ActivateButton"
        Me.ActivateButton.Size = New System.Drawing.Size(124, 40)
        Me.ActivateButton.StyleController = Me.LayoutControl1
        Me.ActivateButton.TabIndex = 40
        Me.ActivateButton.Text = "ACTIVATE"
        Me.ActivateButton.ToolTip = "Open Satellite DB management window"
        '
        'DeActivateBtn
        '
        Me.DeActivateBtn.AllowFocus = False
        Me.DeActivateBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.DeActivateBtn.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DeActivateBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DeActivateBtn.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DeActivateBtn.Appearance.Options.UseBackColor = True
        Me.DeActivateBtn.Appearance.Options.UseBorderColor = True
        Me.DeActivateBtn.Appearance.Options.UseFont = True
        Me.DeActivateBtn.Appearance.Options.UseForeColor = True
        Me.DeActivateBtn.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DeActivateBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.DeActivateBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DeActivateBtn.AppearanceHovered.Options.UseBackColor = True
        Me.DeActivateBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.DeActivateBtn.AppearanceHovered.Options.UseForeColor = True
        Me.DeActivateBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.DeActivateBtn.AppearancePressed.Options.UseBorderColor = True
        Me.DeActivateBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeActivateBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.DeActivateBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.DeActivateBtn.Location = New System.Drawing.Point(130, 120)
        Me.DeActivateBtn.MaximumSize = New System.Drawing.Size(20, 40)
        Me.DeActivateBtn.MinimumSize = New System.Drawing.Size(124, 40)
        Me.DeActivateBtn.Name = "DeActivateBtn"
        Me.DeActivateBtn.Size = New System.Drawing.Size(124, 40)
        Me.DeActivateBtn.StyleController = Me.LayoutControl1
        Me.DeActivateBtn.TabIndex = 40
        Me.DeActivateBtn.Text = "DEACTIVATE"
        Me.DeActivateBtn.ToolTip = "Open Satellite DB management window"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem2, Me.LCGCriterion2, Me.LCISatDB1, Me.LCISatDB2})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(256, 162)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 108)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(256, 10)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGCriterion2
        '
        Me.LCGCriterion2.CustomizationFormText = "LayoutControlGroup2"
        Me.LCGCriterion2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIIo2, Me.LCIP2, Me.LCII1, Me.LayoutControlItem1})
        Me.LCGCriterion2.Location = New System.Drawing.Point(0, 0)
        Me.LCGCriterion2.Name = "LCGCriterion2"
        Me.LCGCriterion2.OptionsItemText.TextToControlDistance = 5
        Me.LCGCriterion2.Size = New System.Drawing.Size(256, 108)
        Me.LCGCriterion2.Text = "LayoutControlGroup2"
        Me.LCGCriterion2.TextVisible = False
        '
        'LCIIo2
        '
        Me.LCIIo2.Control = Me.Io2
        Me.LCIIo2.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCIIo2.Location = New System.Drawing.Point(0, 62)
        Me.LCIIo2.MaxSize = New System.Drawing.Size(125, 40)
        Me.LCIIo2.MinSize = New System.Drawing.Size(125, 40)
        Me.LCIIo2.Name = "LCIIo2"
        Me.LCIIo2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIIo2.Size = New System.Drawing.Size(125, 40)
        Me.LCIIo2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIIo2.Text = "Io [dBW/kHz]"
        Me.LCIIo2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIIo2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIIo2.TextSize = New System.Drawing.Size(64, 13)
        Me.LCIIo2.TextToControlDistance = 2
        '
        'LCIP2
        '
        Me.LCIP2.Control = Me.P2
        Me.LCIP2.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCIP2.Location = New System.Drawing.Point(125, 62)
        Me.LCIP2.MaxSize = New System.Drawing.Size(125, 40)
        Me.LCIP2.MinSize = New System.Drawing.Size(125, 40)
        Me.LCIP2.Name = "LCIP2"
        Me.LCIP2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIP2.Size = New System.Drawing.Size(125, 40)
        Me.LCIP2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIP2.Text = "Probability [%]"
        Me.LCIP2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIP2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIP2.TextSize = New System.Drawing.Size(72, 13)
        Me.LCIP2.TextToControlDistance = 2
        '
        'LCII1
        '
        Me.LCII1.Control = Me.Label2
        Me.LCII1.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCII1.Location = New System.Drawing.Point(0, 22)
        Me.LCII1.MaxSize = New System.Drawing.Size(125, 40)
        Me.LCII1.MinSize = New System.Drawing.Size(125, 40)
        Me.LCII1.Name = "LCII1"
        Me.LCII1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCII1.Size = New System.Drawing.Size(250, 40)
        Me.LCII1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCII1.Text = "Criterion name"
        Me.LCII1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCII1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCII1.TextSize = New System.Drawing.Size(70, 13)
        Me.LCII1.TextToControlDistance = 2
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(250, 22)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCISatDB1
        '
        Me.LCISatDB1.Control = Me.ActivateButton
        Me.LCISatDB1.CustomizationFormText = "LCISatDB"
        Me.LCISatDB1.Location = New System.Drawing.Point(0, 118)
        Me.LCISatDB1.Name = "LCISatDB1"
        Me.LCISatDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB1.Size = New System.Drawing.Size(128, 44)
        Me.LCISatDB1.Text = "LCISatDB"
        Me.LCISatDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB1.TextVisible = False
        '
        'LCISatDB2
        '
        Me.LCISatDB2.Control = Me.DeActivateBtn
        Me.LCISatDB2.CustomizationFormText = "LCISatDB"
        Me.LCISatDB2.Location = New System.Drawing.Point(128, 118)
        Me.LCISatDB2.Name = "LCISatDB2"
        Me.LCISatDB2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB2.Size = New System.Drawing.Size(128, 44)
        Me.LCISatDB2.Text = "LCISatDB"
        Me.LCISatDB2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB2.TextVisible = False
        '
        'IoCriterionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 162)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "IoCriterionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "INTEFERENCE DENSITY CRITERIA"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Io2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGCriterion2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Io2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents P2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGCriterion2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIIo2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIP2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCII1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ActivateButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DeActivateBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB2 As DevExpress.XtraLayout.LayoutControlItem

End Class
