<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IficParsVRSubForm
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
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.IFICBandwidth = New DevExpress.XtraEditors.TextEdit()
        Me.StdButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroupMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGIfic = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIIficBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIIficButton = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.IFICBandwidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGIfic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIficBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIficButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.IFICBandwidth)
        Me.LayoutControl.Controls.Add(Me.StdButton)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.Root = Me.LayoutControlGroupMain
        Me.LayoutControl.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'IFICBandwidth
        '
        Me.IFICBandwidth.Location = New System.Drawing.Point(169, 40)
        Me.IFICBandwidth.Name = "IFICBandwidth"
        Me.IFICBandwidth.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IFICBandwidth.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IFICBandwidth.Properties.Appearance.Options.UseBackColor = True
        Me.IFICBandwidth.Properties.Appearance.Options.UseBorderColor = True
        Me.IFICBandwidth.Properties.Appearance.Options.UseTextOptions = True
        Me.IFICBandwidth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IFICBandwidth.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.IFICBandwidth.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gray
        Me.IFICBandwidth.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.IFICBandwidth.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.IFICBandwidth.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IFICBandwidth.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.IFICBandwidth.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.IFICBandwidth.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.IFICBandwidth.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.IFICBandwidth.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IFICBandwidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.IFICBandwidth.Size = New System.Drawing.Size(149, 20)
        Me.IFICBandwidth.StyleController = Me.LayoutControl
        Me.IFICBandwidth.TabIndex = 31
        '
        'StdButton
        '
        Me.StdButton.AllowFocus = False
        Me.StdButton.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.StdButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.StdButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StdButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.StdButton.Appearance.Options.UseBackColor = True
        Me.StdButton.Appearance.Options.UseBorderColor = True
        Me.StdButton.Appearance.Options.UseFont = True
        Me.StdButton.Appearance.Options.UseForeColor = True
        Me.StdButton.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.StdButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.StdButton.AppearanceHovered.Options.UseBackColor = True
        Me.StdButton.AppearanceHovered.Options.UseForeColor = True
        Me.StdButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StdButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.StdButton.ImageOptions.ImageUri.Uri = "Backward;Size16x16;GrayScaled"
        Me.StdButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.StdButton.Location = New System.Drawing.Point(2, 68)
        Me.StdButton.Name = "StdButton"
        Me.StdButton.Size = New System.Drawing.Size(486, 22)
        Me.StdButton.StyleController = Me.LayoutControl
        Me.StdButton.TabIndex = 11
        Me.StdButton.Text = "Switch to standard mode"
        '
        'LayoutControlGroupMain
        '
        Me.LayoutControlGroupMain.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroupMain.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroupMain.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroupMain.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroupMain.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroupMain.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroupMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroupMain.GroupBordersVisible = False
        Me.LayoutControlGroupMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGIfic, Me.LCIIficButton})
        Me.LayoutControlGroupMain.Name = "Root"
        Me.LayoutControlGroupMain.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroupMain.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControlGroupMain.TextVisible = False
        '
        'LCGIfic
        '
        Me.LCGIfic.CustomizationFormText = "IFIC Victim Receiver"
        Me.LCGIfic.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIIficBW, Me.EmptySpaceItem5, Me.EmptySpaceItem6})
        Me.LCGIfic.Location = New System.Drawing.Point(0, 0)
        Me.LCGIfic.Name = "LCGIfic"
        Me.LCGIfic.OptionsItemText.TextToControlDistance = 5
        Me.LCGIfic.Size = New System.Drawing.Size(490, 68)
        Me.LCGIfic.Text = "IFIC Victim Receiver"
        '
        'LCIIficBW
        '
        Me.LCIIficBW.Control = Me.IFICBandwidth
        Me.LCIIficBW.CustomizationFormText = "Bandwidth [kHz]"
        Me.LCIIficBW.Location = New System.Drawing.Point(161, 0)
        Me.LCIIficBW.Name = "LCIIficBW"
        Me.LCIIficBW.Size = New System.Drawing.Size(159, 45)
        Me.LCIIficBW.Text = "Bandwidth [kHz]"
        Me.LCIIficBW.TextLocation = DevExpress.Utils.Locations.Default
        Me.LCIIficBW.TextSize = New System.Drawing.Size(78, 13)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(161, 45)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(320, 0)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(164, 45)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIIficButton
        '
        Me.LCIIficButton.Control = Me.StdButton
        Me.LCIIficButton.CustomizationFormText = "LCIIficButton"
        Me.LCIIficButton.Location = New System.Drawing.Point(0, 68)
        Me.LCIIficButton.Name = "LCIIficButton"
        Me.LCIIficButton.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCIIficButton.Size = New System.Drawing.Size(490, 59)
        Me.LCIIficButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIIficButton.TextVisible = False
        '
        'IficParsVRSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 127)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "IficParsVRSubForm"
        Me.Text = "IficParsVRSubForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.IFICBandwidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGIfic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIficBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIficButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents IFICBandwidth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroupMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCGIfic As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIIficBW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents StdButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIIficButton As DevExpress.XtraLayout.LayoutControlItem
End Class
