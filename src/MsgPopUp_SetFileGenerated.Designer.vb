Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MsgPopUp_SetFileGenerated
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MsgPopUp_SetFileGenerated))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.OKBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.WarningLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl221 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2211 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCILabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FolderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.FileBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.LCISatDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.OKBtn)
        Me.LayoutControl1.Controls.Add(Me.FolderBtn)
        Me.LayoutControl1.Controls.Add(Me.FileBtn)
        Me.LayoutControl1.Controls.Add(Me.WarningLabel)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl221)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2211)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(636, 733, 650, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(560, 218)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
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
        Me.OKBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.OKBtn.Location = New System.Drawing.Point(203, 127)
        Me.OKBtn.MaximumSize = New System.Drawing.Size(100, 40)
        Me.OKBtn.MinimumSize = New System.Drawing.Size(154, 40)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.Size = New System.Drawing.Size(154, 40)
        Me.OKBtn.StyleController = Me.LayoutControl1
        Me.OKBtn.TabIndex = 40
        Me.OKBtn.Text = "OK"
        '
        'WarningLabel
        '
        Me.WarningLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.WarningLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WarningLabel.Appearance.Options.UseFont = True
        Me.WarningLabel.Appearance.Options.UseForeColor = True
        Me.WarningLabel.Appearance.Options.UseTextOptions = True
        Me.WarningLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.WarningLabel.Location = New System.Drawing.Point(3, 171)
        Me.WarningLabel.MaximumSize = New System.Drawing.Size(0, 20)
        Me.WarningLabel.MinimumSize = New System.Drawing.Size(554, 20)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Size = New System.Drawing.Size(554, 20)
        Me.WarningLabel.StyleController = Me.LayoutControl1
        Me.WarningLabel.TabIndex = 42
        '
        'LabelControl221
        '
        Me.LabelControl221.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LabelControl221.Appearance.Options.UseBackColor = True
        Me.LabelControl221.Location = New System.Drawing.Point(1, 197)
        Me.LabelControl221.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl221.MinimumSize = New System.Drawing.Size(558, 20)
        Me.LabelControl221.Name = "LabelControl221"
        Me.LabelControl221.Size = New System.Drawing.Size(558, 20)
        Me.LabelControl221.StyleController = Me.LayoutControl1
        Me.LabelControl221.TabIndex = 42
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
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LCISatDB2, Me.EmptySpaceItem1, Me.LCISatDB1, Me.EmptySpaceItem3, Me.EmptySpaceItem2, Me.LCISatDB3, Me.EmptySpaceItem5, Me.LCILabel, Me.LayoutControlItem3, Me.LayoutControlItem4})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(560, 218)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl221
        Me.LayoutControlItem1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 192)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 4, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(558, 24)
        Me.LayoutControlItem1.Text = "LayoutControlItem2"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCISatDB2
        '
        Me.LCISatDB2.Control = Me.OKBtn
        Me.LCISatDB2.CustomizationFormText = "LCISatDB"
        Me.LCISatDB2.Location = New System.Drawing.Point(200, 124)
        Me.LCISatDB2.Name = "LCISatDB2"
        Me.LCISatDB2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB2.Size = New System.Drawing.Size(158, 44)
        Me.LCISatDB2.Text = "LCISatDB"
        Me.LCISatDB2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 124)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(200, 30)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(200, 44)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(358, 124)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(70, 0)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(70, 30)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(70, 44)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(528, 124)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(30, 44)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(30, 44)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(30, 44)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(472, 124)
        Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(12, 0)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(12, 30)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(12, 44)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCILabel
        '
        Me.LCILabel.Control = Me.WarningLabel
        Me.LCILabel.CustomizationFormText = "LayoutControlItem2"
        Me.LCILabel.Location = New System.Drawing.Point(0, 168)
        Me.LCILabel.Name = "LCILabel"
        Me.LCILabel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILabel.Size = New System.Drawing.Size(558, 24)
        Me.LCILabel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILabel.TextVisible = False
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
        'FolderBtn
        '
        Me.FolderBtn.AllowFocus = False
        Me.FolderBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.FolderBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.FolderBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.FolderBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.FolderBtn.Appearance.Options.UseBackColor = True
        Me.FolderBtn.Appearance.Options.UseBorderColor = True
        Me.FolderBtn.Appearance.Options.UseFont = True
        Me.FolderBtn.Appearance.Options.UseForeColor = True
        Me.FolderBtn.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.FolderBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.FolderBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.FolderBtn.AppearanceHovered.Options.UseBackColor = True
        Me.FolderBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.FolderBtn.AppearanceHovered.Options.UseForeColor = True
        Me.FolderBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.FolderBtn.AppearancePressed.Options.UseBorderColor = True
        Me.FolderBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FolderBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.FolderBtn.ImageOptions.Image = CType(resources.GetObject("FolderBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.FolderBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.FolderBtn.Location = New System.Drawing.Point(431, 127)
        Me.FolderBtn.MaximumSize = New System.Drawing.Size(40, 40)
        Me.FolderBtn.MinimumSize = New System.Drawing.Size(40, 40)
        Me.FolderBtn.Name = "FolderBtn"
        Me.FolderBtn.Size = New System.Drawing.Size(40, 40)
        Me.FolderBtn.StyleController = Me.LayoutControl1
        Me.FolderBtn.TabIndex = 40
        Me.FolderBtn.ToolTip = "Open the folder"
        '
        'FileBtn
        '
        Me.FileBtn.AllowFocus = False
        Me.FileBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.FileBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.FileBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.FileBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.FileBtn.Appearance.Options.UseBackColor = True
        Me.FileBtn.Appearance.Options.UseBorderColor = True
        Me.FileBtn.Appearance.Options.UseFont = True
        Me.FileBtn.Appearance.Options.UseForeColor = True
        Me.FileBtn.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.FileBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.FileBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.FileBtn.AppearanceHovered.Options.UseBackColor = True
        Me.FileBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.FileBtn.AppearanceHovered.Options.UseForeColor = True
        Me.FileBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.FileBtn.AppearancePressed.Options.UseBorderColor = True
        Me.FileBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FileBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.FileBtn.ImageOptions.Image = CType(resources.GetObject("FileBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.FileBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.FileBtn.Location = New System.Drawing.Point(487, 127)
        Me.FileBtn.MaximumSize = New System.Drawing.Size(40, 40)
        Me.FileBtn.MinimumSize = New System.Drawing.Size(40, 40)
        Me.FileBtn.Name = "FileBtn"
        Me.FileBtn.Size = New System.Drawing.Size(40, 40)
        Me.FileBtn.StyleController = Me.LayoutControl1
        Me.FileBtn.TabIndex = 40
        Me.FileBtn.ToolTip = "Open the file"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.EditValue = "TEST"
        Me.MemoEdit1.Location = New System.Drawing.Point(6, 27)
        Me.MemoEdit1.MinimumSize = New System.Drawing.Size(0, 92)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.AllowFocused = False
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MemoEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.MemoEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.MemoEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Properties.UseReadOnlyAppearance = False
        Me.MemoEdit1.Size = New System.Drawing.Size(548, 92)
        Me.MemoEdit1.StyleController = Me.LayoutControl1
        Me.MemoEdit1.TabIndex = 43
        '
        'LCISatDB1
        '
        Me.LCISatDB1.Control = Me.FolderBtn
        Me.LCISatDB1.CustomizationFormText = "LCISatDB"
        Me.LCISatDB1.Location = New System.Drawing.Point(428, 124)
        Me.LCISatDB1.Name = "LCISatDB1"
        Me.LCISatDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB1.Size = New System.Drawing.Size(44, 44)
        Me.LCISatDB1.Text = "YES"
        Me.LCISatDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB1.TextVisible = False
        '
        'LCISatDB3
        '
        Me.LCISatDB3.Control = Me.FileBtn
        Me.LCISatDB3.CustomizationFormText = "LCISatDB"
        Me.LCISatDB3.Location = New System.Drawing.Point(484, 124)
        Me.LCISatDB3.Name = "LCISatDB3"
        Me.LCISatDB3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB3.Size = New System.Drawing.Size(44, 44)
        Me.LCISatDB3.Text = "YES"
        Me.LCISatDB3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB3.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.MemoEdit1
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 20)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 6, 6)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(558, 104)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'MsgPopUp_SetFileGenerated
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 218)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MsgPopUp_SetFileGenerated"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "MsgPopUp_SetFileGenerated"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        Me.LayoutControl1.PerformLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents OKBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FolderBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FileBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents WarningLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl221 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2211 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISatDB2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCISatDB1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCISatDB3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCILabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
