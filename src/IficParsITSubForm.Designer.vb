<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IficParsITSubForm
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
        Me.StdButton = New DevExpress.XtraEditors.SimpleButton()
        Me.TXIFICPowerDensity = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGIfic = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIIficPowerDensity = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.TXIFICPowerDensity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGIfic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIficPowerDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.StdButton)
        Me.LayoutControl.Controls.Add(Me.TXIFICPowerDensity)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.Root = Me.LayoutControlGroup
        Me.LayoutControl.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'StdButton
        '
        Me.StdButton.AllowFocus = False
        Me.StdButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.StdButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.StdButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.StdButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.StdButton.Appearance.Options.UseBackColor = True
        Me.StdButton.Appearance.Options.UseBorderColor = True
        Me.StdButton.Appearance.Options.UseFont = True
        Me.StdButton.Appearance.Options.UseForeColor = True
        Me.StdButton.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.StdButton.AppearanceHovered.Options.UseBackColor = True
        Me.StdButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StdButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.StdButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.StdButton.ImageOptions.ImageUri.Uri = "Backward;GrayScaled"
        Me.StdButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.StdButton.Location = New System.Drawing.Point(2, 2)
        Me.StdButton.Margin = New System.Windows.Forms.Padding(0)
        Me.StdButton.MinimumSize = New System.Drawing.Size(0, 91)
        Me.StdButton.Name = "StdButton"
        Me.StdButton.Size = New System.Drawing.Size(38, 123)
        Me.StdButton.StyleController = Me.LayoutControl
        Me.StdButton.TabIndex = 18
        Me.StdButton.Text = "Std"
        '
        'TXIFICPowerDensity
        '
        Me.TXIFICPowerDensity.Location = New System.Drawing.Point(48, 75)
        Me.TXIFICPowerDensity.Name = "TXIFICPowerDensity"
        Me.TXIFICPowerDensity.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TXIFICPowerDensity.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TXIFICPowerDensity.Properties.Appearance.Options.UseBackColor = True
        Me.TXIFICPowerDensity.Properties.Appearance.Options.UseBorderColor = True
        Me.TXIFICPowerDensity.Properties.Appearance.Options.UseTextOptions = True
        Me.TXIFICPowerDensity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TXIFICPowerDensity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TXIFICPowerDensity.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.TXIFICPowerDensity.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.TXIFICPowerDensity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TXIFICPowerDensity.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.TXIFICPowerDensity.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TXIFICPowerDensity.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TXIFICPowerDensity.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TXIFICPowerDensity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TXIFICPowerDensity.Size = New System.Drawing.Size(434, 20)
        Me.TXIFICPowerDensity.StyleController = Me.LayoutControl
        Me.TXIFICPowerDensity.TabIndex = 7
        '
        'LayoutControlGroup
        '
        Me.LayoutControlGroup.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup.GroupBordersVisible = False
        Me.LayoutControlGroup.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIButton, Me.LCGIfic})
        Me.LayoutControlGroup.Name = "Root"
        Me.LayoutControlGroup.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControlGroup.TextVisible = False
        '
        'LCIButton
        '
        Me.LCIButton.Control = Me.StdButton
        Me.LCIButton.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIButton.CustomizationFormText = "LCIButton"
        Me.LCIButton.ImageOptions.ImageToTextDistance = 10
        Me.LCIButton.Location = New System.Drawing.Point(0, 0)
        Me.LCIButton.MaxSize = New System.Drawing.Size(40, 0)
        Me.LCIButton.MinSize = New System.Drawing.Size(40, 13)
        Me.LCIButton.Name = "LCIButton"
        Me.LCIButton.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 2, 2)
        Me.LCIButton.Size = New System.Drawing.Size(40, 127)
        Me.LCIButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButton.TextVisible = False
        '
        'LCGIfic
        '
        Me.LCGIfic.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.LCIIficPowerDensity})
        Me.LCGIfic.Location = New System.Drawing.Point(40, 0)
        Me.LCGIfic.Name = "LCGIfic"
        Me.LCGIfic.OptionsItemText.TextToControlDistance = 5
        Me.LCGIfic.Size = New System.Drawing.Size(450, 127)
        Me.LCGIfic.Text = "IFIC Parameters"
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(444, 35)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 80)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(444, 24)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIIficPowerDensity
        '
        Me.LCIIficPowerDensity.Control = Me.TXIFICPowerDensity
        Me.LCIIficPowerDensity.CustomizationFormText = "TX Power "
        Me.LCIIficPowerDensity.Location = New System.Drawing.Point(0, 35)
        Me.LCIIficPowerDensity.Name = "LCIIficPowerDensity"
        Me.LCIIficPowerDensity.Size = New System.Drawing.Size(444, 45)
        Me.LCIIficPowerDensity.Text = "IFIC Power Density [dBW/Hz]"
        Me.LCIIficPowerDensity.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIIficPowerDensity.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIIficPowerDensity.TextSize = New System.Drawing.Size(142, 13)
        Me.LCIIficPowerDensity.TextToControlDistance = 2
        '
        'IficParsITSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 127)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimumSize = New System.Drawing.Size(0, 120)
        Me.Name = "IficParsITSubForm"
        Me.Text = "IficParsITSubForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.TXIFICPowerDensity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGIfic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIficPowerDensity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents StdButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIButton As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TXIFICPowerDensity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGIfic As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIIficPowerDensity As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
