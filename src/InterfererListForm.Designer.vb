<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class InterfererListForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.TextLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonOK = New DevExpress.XtraEditors.SimpleButton()
        Me.InterfererCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ButtonCANCEL = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCISatDB2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.InterfererCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.TextLabel)
        Me.LayoutControl1.Controls.Add(Me.ButtonOK)
        Me.LayoutControl1.Controls.Add(Me.InterfererCombo)
        Me.LayoutControl1.Controls.Add(Me.ButtonCANCEL)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(558, 106)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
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
        Me.TextLabel.Location = New System.Drawing.Point(2, 12)
        Me.TextLabel.MaximumSize = New System.Drawing.Size(100, 30)
        Me.TextLabel.MinimumSize = New System.Drawing.Size(200, 30)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.Size = New System.Drawing.Size(200, 30)
        Me.TextLabel.StyleController = Me.LayoutControl1
        Me.TextLabel.TabIndex = 41
        Me.TextLabel.Text = "SELECT THE INTERFERER"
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
        Me.ButtonOK.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.ButtonOK.Location = New System.Drawing.Point(130, 61)
        Me.ButtonOK.MaximumSize = New System.Drawing.Size(20, 40)
        Me.ButtonOK.MinimumSize = New System.Drawing.Size(150, 40)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(150, 40)
        Me.ButtonOK.StyleController = Me.LayoutControl1
        Me.ButtonOK.TabIndex = 40
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.ToolTip = "Open Satellite DB management window"
        '
        'InterfererCombo
        '
        Me.InterfererCombo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InterfererCombo.Location = New System.Drawing.Point(206, 12)
        Me.InterfererCombo.MaximumSize = New System.Drawing.Size(400, 30)
        Me.InterfererCombo.MinimumSize = New System.Drawing.Size(300, 30)
        Me.InterfererCombo.Name = "InterfererCombo"
        Me.InterfererCombo.Properties.AllowFocused = False
        Me.InterfererCombo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.InterfererCombo.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InterfererCombo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.InterfererCombo.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterfererCombo.Properties.Appearance.Options.UseBackColor = True
        Me.InterfererCombo.Properties.Appearance.Options.UseBorderColor = True
        Me.InterfererCombo.Properties.Appearance.Options.UseFont = True
        Me.InterfererCombo.Properties.Appearance.Options.UseForeColor = True
        Me.InterfererCombo.Properties.Appearance.Options.UseTextOptions = True
        Me.InterfererCombo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.InterfererCombo.Properties.AppearanceDropDown.BorderColor = System.Drawing.Color.SlateGray
        Me.InterfererCombo.Properties.AppearanceDropDown.Options.UseBorderColor = True
        Me.InterfererCombo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.InterfererCombo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.InterfererCombo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        SerializableAppearanceObject2.BackColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject2.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject2.ForeColor = System.Drawing.Color.White
        SerializableAppearanceObject2.Options.UseBackColor = True
        SerializableAppearanceObject2.Options.UseBorderColor = True
        SerializableAppearanceObject2.Options.UseForeColor = True
        Me.InterfererCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.InterfererCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.InterfererCombo.Size = New System.Drawing.Size(350, 30)
        Me.InterfererCombo.StyleController = Me.LayoutControl1
        Me.InterfererCombo.TabIndex = 5
        '
        'ButtonCANCEL
        '
        Me.ButtonCANCEL.AllowFocus = False
        Me.ButtonCANCEL.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.ButtonCANCEL.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.ButtonCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonCANCEL.Appearance.ForeColor = System.Drawing.Color.White
        Me.ButtonCANCEL.Appearance.Options.UseBackColor = True
        Me.ButtonCANCEL.Appearance.Options.UseBorderColor = True
        Me.ButtonCANCEL.Appearance.Options.UseFont = True
        Me.ButtonCANCEL.Appearance.Options.UseForeColor = True
        Me.ButtonCANCEL.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonCANCEL.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonCANCEL.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ButtonCANCEL.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonCANCEL.AppearanceHovered.Options.UseBorderColor = True
        Me.ButtonCANCEL.AppearanceHovered.Options.UseForeColor = True
        Me.ButtonCANCEL.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonCANCEL.AppearancePressed.Options.UseBorderColor = True
        Me.ButtonCANCEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCANCEL.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ButtonCANCEL.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.ButtonCANCEL.Location = New System.Drawing.Point(284, 61)
        Me.ButtonCANCEL.MaximumSize = New System.Drawing.Size(20, 40)
        Me.ButtonCANCEL.MinimumSize = New System.Drawing.Size(150, 40)
        Me.ButtonCANCEL.Name = "ButtonCANCEL"
        Me.ButtonCANCEL.Size = New System.Drawing.Size(150, 40)
        Me.ButtonCANCEL.StyleController = Me.LayoutControl1
        Me.ButtonCANCEL.TabIndex = 40
        Me.ButtonCANCEL.Text = "CANCEL"
        Me.ButtonCANCEL.ToolTip = "Open Satellite DB management window"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCISatDB2, Me.EmptySpaceItem1, Me.LayoutControlItem3, Me.LCISatDB1, Me.LayoutControlItem1, Me.EmptySpaceItem2})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(558, 106)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCISatDB2
        '
        Me.LCISatDB2.Control = Me.ButtonOK
        Me.LCISatDB2.CustomizationFormText = "LCISatDB"
        Me.LCISatDB2.Location = New System.Drawing.Point(0, 59)
        Me.LCISatDB2.Name = "LCISatDB2"
        Me.LCISatDB2.Padding = New DevExpress.XtraLayout.Utils.Padding(130, 2, 2, 5)
        Me.LCISatDB2.Size = New System.Drawing.Size(282, 47)
        Me.LCISatDB2.Text = "LCISatDB"
        Me.LCISatDB2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 44)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(558, 15)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.InterfererCombo
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(204, 10)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(354, 34)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCISatDB1
        '
        Me.LCISatDB1.Control = Me.ButtonCANCEL
        Me.LCISatDB1.CustomizationFormText = "LCISatDB"
        Me.LCISatDB1.Location = New System.Drawing.Point(282, 59)
        Me.LCISatDB1.Name = "LCISatDB1"
        Me.LCISatDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 120, 2, 5)
        Me.LCISatDB1.Size = New System.Drawing.Size(276, 47)
        Me.LCISatDB1.Text = "LCISatDB"
        Me.LCISatDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TextLabel
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 10)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(204, 34)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(558, 10)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'InterfererListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 106)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "InterfererListForm"
        Me.Text = " "
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.InterfererCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TextLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ButtonOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISatDB2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents InterfererCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ButtonCANCEL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
