<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MsgPopUp_ExportFile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MsgPopUp_ExportFile))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.WarningLabel = New DevExpress.XtraEditors.LabelControl()
        Me.OKBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.FolderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.TextLabel = New DevExpress.XtraEditors.LabelControl()
        Me.FileBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCISatDB2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCISatDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelControl221 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelControl2211 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.WarningLabel)
        Me.LayoutControl1.Controls.Add(Me.OKBtn)
        Me.LayoutControl1.Controls.Add(Me.FolderBtn)
        Me.LayoutControl1.Controls.Add(Me.TextLabel)
        Me.LayoutControl1.Controls.Add(Me.FileBtn)
        Me.LayoutControl1.Controls.Add(Me.LabelControl221)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2211)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(200, 121, 650, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(560, 220)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'WarningLabel
        '
        Me.WarningLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.WarningLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WarningLabel.Appearance.Options.UseFont = True
        Me.WarningLabel.Appearance.Options.UseForeColor = True
        Me.WarningLabel.Appearance.Options.UseTextOptions = True
        Me.WarningLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.WarningLabel.Location = New System.Drawing.Point(3, 181)
        Me.WarningLabel.MaximumSize = New System.Drawing.Size(0, 14)
        Me.WarningLabel.MinimumSize = New System.Drawing.Size(554, 14)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Size = New System.Drawing.Size(554, 14)
        Me.WarningLabel.StyleController = Me.LayoutControl1
        Me.WarningLabel.TabIndex = 42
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
        Me.OKBtn.Location = New System.Drawing.Point(203, 137)
        Me.OKBtn.MaximumSize = New System.Drawing.Size(100, 40)
        Me.OKBtn.MinimumSize = New System.Drawing.Size(154, 40)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.Size = New System.Drawing.Size(154, 40)
        Me.OKBtn.StyleController = Me.LayoutControl1
        Me.OKBtn.TabIndex = 40
        Me.OKBtn.Text = "OK"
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
        Me.FolderBtn.Location = New System.Drawing.Point(431, 137)
        Me.FolderBtn.MaximumSize = New System.Drawing.Size(40, 40)
        Me.FolderBtn.MinimumSize = New System.Drawing.Size(40, 40)
        Me.FolderBtn.Name = "FolderBtn"
        Me.FolderBtn.Size = New System.Drawing.Size(40, 40)
        Me.FolderBtn.StyleController = Me.LayoutControl1
        Me.FolderBtn.TabIndex = 40
        Me.FolderBtn.ToolTip = "Open the folder"
        '
        'TextLabel
        '
        Me.TextLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextLabel.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.TextLabel.Appearance.Options.UseFont = True
        Me.TextLabel.Appearance.Options.UseForeColor = True
        Me.TextLabel.Appearance.Options.UseTextOptions = True
        Me.TextLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.TextLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.TextLabel.Location = New System.Drawing.Point(3, 23)
        Me.TextLabel.MaximumSize = New System.Drawing.Size(394, 0)
        Me.TextLabel.MinimumSize = New System.Drawing.Size(554, 110)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.Size = New System.Drawing.Size(554, 110)
        Me.TextLabel.StyleController = Me.LayoutControl1
        Me.TextLabel.TabIndex = 41
        Me.TextLabel.Text = "LabelControl1"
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
        Me.FileBtn.Location = New System.Drawing.Point(487, 137)
        Me.FileBtn.MaximumSize = New System.Drawing.Size(40, 40)
        Me.FileBtn.MinimumSize = New System.Drawing.Size(40, 40)
        Me.FileBtn.Name = "FileBtn"
        Me.FileBtn.Size = New System.Drawing.Size(40, 40)
        Me.FileBtn.StyleController = Me.LayoutControl1
        Me.FileBtn.TabIndex = 40
        Me.FileBtn.ToolTip = "Open the file"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCISatDB2, Me.EmptySpaceItem1, Me.LCISatDB1, Me.EmptySpaceItem3, Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.LCISatDB3, Me.EmptySpaceItem5, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(560, 220)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCISatDB2
        '
        Me.LCISatDB2.Control = Me.OKBtn
        Me.LCISatDB2.CustomizationFormText = "LCISatDB"
        Me.LCISatDB2.Location = New System.Drawing.Point(200, 134)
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
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 134)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(200, 30)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(200, 44)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCISatDB1
        '
        Me.LCISatDB1.Control = Me.FolderBtn
        Me.LCISatDB1.CustomizationFormText = "LCISatDB"
        Me.LCISatDB1.Location = New System.Drawing.Point(428, 134)
        Me.LCISatDB1.Name = "LCISatDB1"
        Me.LCISatDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB1.Size = New System.Drawing.Size(44, 44)
        Me.LCISatDB1.Text = "YES"
        Me.LCISatDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB1.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(358, 134)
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
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(528, 134)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(30, 44)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(30, 44)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(30, 44)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TextLabel
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 20)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(558, 114)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCISatDB3
        '
        Me.LCISatDB3.Control = Me.FileBtn
        Me.LCISatDB3.CustomizationFormText = "LCISatDB"
        Me.LCISatDB3.Location = New System.Drawing.Point(484, 134)
        Me.LCISatDB3.Name = "LCISatDB3"
        Me.LCISatDB3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB3.Size = New System.Drawing.Size(44, 44)
        Me.LCISatDB3.Text = "YES"
        Me.LCISatDB3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB3.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(472, 134)
        Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(12, 0)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(12, 30)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(12, 44)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.WarningLabel
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 178)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(558, 18)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LabelControl221
        '
        Me.LabelControl221.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LabelControl221.Appearance.Options.UseBackColor = True
        Me.LabelControl221.Location = New System.Drawing.Point(1, 199)
        Me.LabelControl221.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl221.MinimumSize = New System.Drawing.Size(558, 20)
        Me.LabelControl221.Name = "LabelControl221"
        Me.LabelControl221.Size = New System.Drawing.Size(558, 20)
        Me.LabelControl221.StyleController = Me.LayoutControl1
        Me.LabelControl221.TabIndex = 42
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl221
        Me.LayoutControlItem3.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 196)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 0)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(558, 22)
        Me.LayoutControlItem3.Text = "LayoutControlItem2"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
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
        'MsgPopUp_ExportFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 220)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MsgPopUp_ExportFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "MsgPopUp3btn"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents OKBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FolderBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FileBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents WarningLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCISatDB2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCISatDB1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCISatDB3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl221 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2211 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
