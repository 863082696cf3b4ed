Imports DevExpress.XtraTab.ViewInfo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RFIATnetActivationForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Le formulaire remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RFIATnetActivationForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ButtonRegister = New DevExpress.XtraEditors.SimpleButton()
        Me.TextLabel = New DevExpress.XtraEditors.LabelControl()
        Me.InputKey = New DevExpress.XtraEditors.TextEdit()
        Me.ButtonClose = New DevExpress.XtraEditors.SimpleButton()
        Me.ComputerKey = New DevExpress.XtraEditors.TextEdit()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.pictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIActivate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIKey = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIComputerID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.InputKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComputerKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIActivate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIComputerID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ButtonRegister)
        Me.LayoutControl1.Controls.Add(Me.TextLabel)
        Me.LayoutControl1.Controls.Add(Me.InputKey)
        Me.LayoutControl1.Controls.Add(Me.ButtonClose)
        Me.LayoutControl1.Controls.Add(Me.ComputerKey)
        Me.LayoutControl1.Controls.Add(Me.PictureEdit2)
        Me.LayoutControl1.Controls.Add(Me.pictureEdit1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(410, 228)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ButtonRegister
        '
        Me.ButtonRegister.AllowFocus = False
        Me.ButtonRegister.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonRegister.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ButtonRegister.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonRegister.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ButtonRegister.Appearance.Options.UseBackColor = True
        Me.ButtonRegister.Appearance.Options.UseBorderColor = True
        Me.ButtonRegister.Appearance.Options.UseFont = True
        Me.ButtonRegister.Appearance.Options.UseForeColor = True
        Me.ButtonRegister.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ButtonRegister.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonRegister.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ButtonRegister.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonRegister.AppearanceHovered.Options.UseBorderColor = True
        Me.ButtonRegister.AppearanceHovered.Options.UseForeColor = True
        Me.ButtonRegister.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonRegister.AppearancePressed.Options.UseBorderColor = True
        Me.ButtonRegister.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRegister.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ButtonRegister.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ButtonRegister.Location = New System.Drawing.Point(2, 132)
        Me.ButtonRegister.MaximumSize = New System.Drawing.Size(20, 40)
        Me.ButtonRegister.MinimumSize = New System.Drawing.Size(200, 40)
        Me.ButtonRegister.Name = "ButtonRegister"
        Me.ButtonRegister.Size = New System.Drawing.Size(200, 40)
        Me.ButtonRegister.StyleController = Me.LayoutControl1
        Me.ButtonRegister.TabIndex = 40
        Me.ButtonRegister.Text = "ACTIVATE"
        Me.ButtonRegister.ToolTip = "Open Satellite DB management window"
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
        Me.TextLabel.Location = New System.Drawing.Point(2, 176)
        Me.TextLabel.MaximumSize = New System.Drawing.Size(400, 50)
        Me.TextLabel.MinimumSize = New System.Drawing.Size(400, 50)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.Size = New System.Drawing.Size(400, 50)
        Me.TextLabel.StyleController = Me.LayoutControl1
        Me.TextLabel.TabIndex = 41
        Me.TextLabel.Text = "LabelControl1"
        '
        'InputKey
        '
        Me.InputKey.Location = New System.Drawing.Point(76, 108)
        Me.InputKey.Name = "InputKey"
        Me.InputKey.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InputKey.Properties.Appearance.Options.UseBorderColor = True
        Me.InputKey.Properties.Appearance.Options.UseTextOptions = True
        Me.InputKey.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.InputKey.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InputKey.Size = New System.Drawing.Size(332, 20)
        Me.InputKey.StyleController = Me.LayoutControl1
        Me.InputKey.TabIndex = 42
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
        Me.ButtonClose.Location = New System.Drawing.Point(206, 132)
        Me.ButtonClose.MaximumSize = New System.Drawing.Size(20, 40)
        Me.ButtonClose.MinimumSize = New System.Drawing.Size(200, 40)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(200, 40)
        Me.ButtonClose.StyleController = Me.LayoutControl1
        Me.ButtonClose.TabIndex = 40
        Me.ButtonClose.Text = "CLOSE"
        Me.ButtonClose.ToolTip = "Open Satellite DB management window"
        '
        'ComputerKey
        '
        Me.ComputerKey.Location = New System.Drawing.Point(76, 84)
        Me.ComputerKey.Name = "ComputerKey"
        Me.ComputerKey.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ComputerKey.Properties.Appearance.Options.UseBorderColor = True
        Me.ComputerKey.Properties.Appearance.Options.UseTextOptions = True
        Me.ComputerKey.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComputerKey.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ComputerKey.Size = New System.Drawing.Size(332, 20)
        Me.ComputerKey.StyleController = Me.LayoutControl1
        Me.ComputerKey.TabIndex = 42
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = My.Resources.Resources.RFIAT_Logo_small
        Me.PictureEdit2.Location = New System.Drawing.Point(30, 5)
        Me.PictureEdit2.MaximumSize = New System.Drawing.Size(204, 60)
        Me.PictureEdit2.MinimumSize = New System.Drawing.Size(204, 60)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.AllowFocused = False
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Size = New System.Drawing.Size(204, 60)
        Me.PictureEdit2.StyleController = Me.LayoutControl1
        Me.PictureEdit2.TabIndex = 44
        '
        'pictureEdit1
        '
        Me.pictureEdit1.EditValue = My.Resources.Resources.LorbevoLogo_135x50
        Me.pictureEdit1.Location = New System.Drawing.Point(244, 5)
        Me.pictureEdit1.MaximumSize = New System.Drawing.Size(135, 50)
        Me.pictureEdit1.MinimumSize = New System.Drawing.Size(135, 50)
        Me.pictureEdit1.Name = "pictureEdit1"
        Me.pictureEdit1.Properties.AllowFocused = False
        Me.pictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.pictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pictureEdit1.Properties.ShowMenu = False
        Me.pictureEdit1.Size = New System.Drawing.Size(135, 50)
        Me.pictureEdit1.StyleController = Me.LayoutControl1
        Me.pictureEdit1.TabIndex = 43
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIActivate, Me.LayoutControlItem1, Me.LCIKey, Me.LCIClose, Me.LCIComputerID, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.EmptySpaceItem5})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(410, 228)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIActivate
        '
        Me.LCIActivate.Control = Me.ButtonRegister
        Me.LCIActivate.CustomizationFormText = "LCISatDB"
        Me.LCIActivate.Location = New System.Drawing.Point(0, 130)
        Me.LCIActivate.Name = "LCIActivate"
        Me.LCIActivate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIActivate.Size = New System.Drawing.Size(204, 44)
        Me.LCIActivate.Text = "LCISatDB"
        Me.LCIActivate.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIActivate.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TextLabel
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 174)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(410, 54)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCIKey
        '
        Me.LCIKey.Control = Me.InputKey
        Me.LCIKey.CustomizationFormText = "Activation Key"
        Me.LCIKey.Location = New System.Drawing.Point(0, 106)
        Me.LCIKey.Name = "LCIKey"
        Me.LCIKey.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIKey.Size = New System.Drawing.Size(410, 24)
        Me.LCIKey.Text = "Activation Key"
        Me.LCIKey.TextSize = New System.Drawing.Size(69, 13)
        '
        'LCIClose
        '
        Me.LCIClose.Control = Me.ButtonClose
        Me.LCIClose.CustomizationFormText = "LCISatDB"
        Me.LCIClose.Location = New System.Drawing.Point(204, 130)
        Me.LCIClose.Name = "LCIClose"
        Me.LCIClose.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose.Size = New System.Drawing.Size(206, 44)
        Me.LCIClose.Text = "LCISatDB"
        Me.LCIClose.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose.TextVisible = False
        '
        'LCIComputerID
        '
        Me.LCIComputerID.Control = Me.ComputerKey
        Me.LCIComputerID.CustomizationFormText = "Activation Key"
        Me.LCIComputerID.Location = New System.Drawing.Point(0, 82)
        Me.LCIComputerID.Name = "LCIComputerID"
        Me.LCIComputerID.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIComputerID.Size = New System.Drawing.Size(410, 24)
        Me.LCIComputerID.Text = "Computer ID"
        Me.LCIComputerID.TextSize = New System.Drawing.Size(69, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PictureEdit2
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(25, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(214, 70)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.pictureEdit1
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(239, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(145, 70)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(384, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(26, 70)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(25, 30)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(25, 70)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 70)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(410, 12)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'RFIATnetActivationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(410, 228)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("RFIATnetActivationForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "RFIATnetActivationForm"
        Me.Text = "RFIATnet Activation"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.InputKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComputerKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIActivate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIComputerID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ButtonRegister As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InputKey As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ButtonClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComputerKey As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LCIActivate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIKey As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIClose As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIComputerID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
End Class
