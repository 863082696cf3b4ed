<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RecLoopSubForm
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
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.IficButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CarrierLoopBW = New DevExpress.XtraEditors.TextEdit()
        Me.CarrierLoopDeg = New DevExpress.XtraEditors.TextEdit()
        Me.DataLoopBW = New DevExpress.XtraEditors.TextEdit()
        Me.DataLoopDeg = New DevExpress.XtraEditors.TextEdit()
        Me.SquaringLoss = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroupMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGDataRecLoop = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIDataBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDataTechDeg = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGCarrierRecoveryLoop = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCICarrierBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICarrierTechDeg = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISquaringLoss = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIficButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.CarrierLoopBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarrierLoopDeg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataLoopBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataLoopDeg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SquaringLoss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDataRecLoop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDataBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDataTechDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGCarrierRecoveryLoop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICarrierBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICarrierTechDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISquaringLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIficButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.IficButton)
        Me.LayoutControl.Controls.Add(Me.CarrierLoopBW)
        Me.LayoutControl.Controls.Add(Me.CarrierLoopDeg)
        Me.LayoutControl.Controls.Add(Me.DataLoopBW)
        Me.LayoutControl.Controls.Add(Me.DataLoopDeg)
        Me.LayoutControl.Controls.Add(Me.SquaringLoss)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.Root = Me.LayoutControlGroupMain
        Me.LayoutControl.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'IficButton
        '
        Me.IficButton.AllowFocus = False
        Me.IficButton.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.IficButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.IficButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IficButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.IficButton.Appearance.Options.UseBackColor = True
        Me.IficButton.Appearance.Options.UseBorderColor = True
        Me.IficButton.Appearance.Options.UseFont = True
        Me.IficButton.Appearance.Options.UseForeColor = True
        Me.IficButton.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.IficButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.IficButton.AppearanceHovered.Options.UseBackColor = True
        Me.IficButton.AppearanceHovered.Options.UseForeColor = True
        Me.IficButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IficButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.IficButton.ImageOptions.ImageUri.Uri = "Forward;Size16x16;GrayScaled"
        Me.IficButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopRight
        Me.IficButton.Location = New System.Drawing.Point(2, 68)
        Me.IficButton.Name = "IficButton"
        Me.IficButton.Size = New System.Drawing.Size(486, 22)
        Me.IficButton.StyleController = Me.LayoutControl
        Me.IficButton.TabIndex = 11
        Me.IficButton.Text = "Switch to IFIC mode"
        '
        'CarrierLoopBW
        '
        Me.CarrierLoopBW.Location = New System.Drawing.Point(8, 40)
        Me.CarrierLoopBW.Name = "CarrierLoopBW"
        Me.CarrierLoopBW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CarrierLoopBW.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CarrierLoopBW.Properties.Appearance.Options.UseBackColor = True
        Me.CarrierLoopBW.Properties.Appearance.Options.UseBorderColor = True
        Me.CarrierLoopBW.Properties.Appearance.Options.UseTextOptions = True
        Me.CarrierLoopBW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CarrierLoopBW.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CarrierLoopBW.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.CarrierLoopBW.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CarrierLoopBW.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.CarrierLoopBW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CarrierLoopBW.Size = New System.Drawing.Size(84, 20)
        Me.CarrierLoopBW.StyleController = Me.LayoutControl
        Me.CarrierLoopBW.TabIndex = 8
        '
        'CarrierLoopDeg
        '
        Me.CarrierLoopDeg.Location = New System.Drawing.Point(102, 40)
        Me.CarrierLoopDeg.Name = "CarrierLoopDeg"
        Me.CarrierLoopDeg.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CarrierLoopDeg.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CarrierLoopDeg.Properties.Appearance.Options.UseBackColor = True
        Me.CarrierLoopDeg.Properties.Appearance.Options.UseBorderColor = True
        Me.CarrierLoopDeg.Properties.Appearance.Options.UseTextOptions = True
        Me.CarrierLoopDeg.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CarrierLoopDeg.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CarrierLoopDeg.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.CarrierLoopDeg.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CarrierLoopDeg.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.CarrierLoopDeg.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CarrierLoopDeg.Size = New System.Drawing.Size(85, 20)
        Me.CarrierLoopDeg.StyleController = Me.LayoutControl
        Me.CarrierLoopDeg.TabIndex = 7
        '
        'DataLoopBW
        '
        Me.DataLoopBW.Location = New System.Drawing.Point(302, 40)
        Me.DataLoopBW.Name = "DataLoopBW"
        Me.DataLoopBW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.DataLoopBW.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DataLoopBW.Properties.Appearance.Options.UseBackColor = True
        Me.DataLoopBW.Properties.Appearance.Options.UseBorderColor = True
        Me.DataLoopBW.Properties.Appearance.Options.UseTextOptions = True
        Me.DataLoopBW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DataLoopBW.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataLoopBW.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.DataLoopBW.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DataLoopBW.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.DataLoopBW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DataLoopBW.Size = New System.Drawing.Size(84, 20)
        Me.DataLoopBW.StyleController = Me.LayoutControl
        Me.DataLoopBW.TabIndex = 10
        '
        'DataLoopDeg
        '
        Me.DataLoopDeg.Location = New System.Drawing.Point(396, 40)
        Me.DataLoopDeg.Name = "DataLoopDeg"
        Me.DataLoopDeg.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.DataLoopDeg.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DataLoopDeg.Properties.Appearance.Options.UseBackColor = True
        Me.DataLoopDeg.Properties.Appearance.Options.UseBorderColor = True
        Me.DataLoopDeg.Properties.Appearance.Options.UseTextOptions = True
        Me.DataLoopDeg.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DataLoopDeg.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataLoopDeg.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.DataLoopDeg.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DataLoopDeg.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.DataLoopDeg.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DataLoopDeg.Size = New System.Drawing.Size(86, 20)
        Me.DataLoopDeg.StyleController = Me.LayoutControl
        Me.DataLoopDeg.TabIndex = 9
        '
        'SquaringLoss
        '
        Me.SquaringLoss.Location = New System.Drawing.Point(197, 40)
        Me.SquaringLoss.Name = "SquaringLoss"
        Me.SquaringLoss.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SquaringLoss.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SquaringLoss.Properties.Appearance.Options.UseBackColor = True
        Me.SquaringLoss.Properties.Appearance.Options.UseBorderColor = True
        Me.SquaringLoss.Properties.Appearance.Options.UseTextOptions = True
        Me.SquaringLoss.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SquaringLoss.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SquaringLoss.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.SquaringLoss.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SquaringLoss.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.SquaringLoss.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SquaringLoss.Size = New System.Drawing.Size(89, 20)
        Me.SquaringLoss.StyleController = Me.LayoutControl
        Me.SquaringLoss.TabIndex = 9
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
        Me.LayoutControlGroupMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGDataRecLoop, Me.LCGCarrierRecoveryLoop, Me.LCIIficButton, Me.EmptySpaceItem1})
        Me.LayoutControlGroupMain.Name = "Root"
        Me.LayoutControlGroupMain.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroupMain.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControlGroupMain.TextVisible = False
        '
        'LCGDataRecLoop
        '
        Me.LCGDataRecLoop.CustomizationFormText = "Data Recovery Loop"
        Me.LCGDataRecLoop.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIDataBW, Me.LCIDataTechDeg})
        Me.LCGDataRecLoop.Location = New System.Drawing.Point(294, 0)
        Me.LCGDataRecLoop.Name = "LCGDataRecLoop"
        Me.LCGDataRecLoop.OptionsItemText.TextToControlDistance = 2
        Me.LCGDataRecLoop.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LCGDataRecLoop.Size = New System.Drawing.Size(196, 68)
        Me.LCGDataRecLoop.Text = "Data Recovery Loop"
        '
        'LCIDataBW
        '
        Me.LCIDataBW.Control = Me.DataLoopBW
        Me.LCIDataBW.CustomizationFormText = "BW [kHz]"
        Me.LCIDataBW.Location = New System.Drawing.Point(0, 0)
        Me.LCIDataBW.MaxSize = New System.Drawing.Size(0, 45)
        Me.LCIDataBW.MinSize = New System.Drawing.Size(88, 45)
        Me.LCIDataBW.Name = "LCIDataBW"
        Me.LCIDataBW.Size = New System.Drawing.Size(94, 45)
        Me.LCIDataBW.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDataBW.Text = "Bandwidth [kHz]"
        Me.LCIDataBW.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIDataBW.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDataBW.TextSize = New System.Drawing.Size(78, 13)
        Me.LCIDataBW.TextToControlDistance = 2
        '
        'LCIDataTechDeg
        '
        Me.LCIDataTechDeg.Control = Me.DataLoopDeg
        Me.LCIDataTechDeg.CustomizationFormText = "Tech. Deg [dB]"
        Me.LCIDataTechDeg.Location = New System.Drawing.Point(94, 0)
        Me.LCIDataTechDeg.MinSize = New System.Drawing.Size(95, 45)
        Me.LCIDataTechDeg.Name = "LCIDataTechDeg"
        Me.LCIDataTechDeg.Size = New System.Drawing.Size(96, 45)
        Me.LCIDataTechDeg.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDataTechDeg.Text = "Tech. Losses [dB]"
        Me.LCIDataTechDeg.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIDataTechDeg.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDataTechDeg.TextSize = New System.Drawing.Size(85, 13)
        Me.LCIDataTechDeg.TextToControlDistance = 2
        '
        'LCGCarrierRecoveryLoop
        '
        Me.LCGCarrierRecoveryLoop.CustomizationFormText = "Carrier Recovery Loop"
        Me.LCGCarrierRecoveryLoop.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCICarrierBW, Me.LCICarrierTechDeg, Me.LCISquaringLoss})
        Me.LCGCarrierRecoveryLoop.Location = New System.Drawing.Point(0, 0)
        Me.LCGCarrierRecoveryLoop.Name = "LCGCarrierRecoveryLoop"
        Me.LCGCarrierRecoveryLoop.OptionsItemText.TextToControlDistance = 2
        Me.LCGCarrierRecoveryLoop.OptionsTableLayoutItem.RowIndex = 1
        Me.LCGCarrierRecoveryLoop.Size = New System.Drawing.Size(294, 68)
        Me.LCGCarrierRecoveryLoop.Text = "Carrier Recovery Loop"
        '
        'LCICarrierBW
        '
        Me.LCICarrierBW.Control = Me.CarrierLoopBW
        Me.LCICarrierBW.CustomizationFormText = "BW [kHz]"
        Me.LCICarrierBW.Location = New System.Drawing.Point(0, 0)
        Me.LCICarrierBW.MaxSize = New System.Drawing.Size(0, 45)
        Me.LCICarrierBW.MinSize = New System.Drawing.Size(88, 45)
        Me.LCICarrierBW.Name = "LCICarrierBW"
        Me.LCICarrierBW.Size = New System.Drawing.Size(94, 45)
        Me.LCICarrierBW.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICarrierBW.Text = "Bandwidth [kHz]"
        Me.LCICarrierBW.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCICarrierBW.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICarrierBW.TextSize = New System.Drawing.Size(78, 13)
        Me.LCICarrierBW.TextToControlDistance = 2
        '
        'LCICarrierTechDeg
        '
        Me.LCICarrierTechDeg.Control = Me.CarrierLoopDeg
        Me.LCICarrierTechDeg.CustomizationFormText = "Tech. Deg. [dB]"
        Me.LCICarrierTechDeg.Location = New System.Drawing.Point(94, 0)
        Me.LCICarrierTechDeg.MaxSize = New System.Drawing.Size(0, 45)
        Me.LCICarrierTechDeg.MinSize = New System.Drawing.Size(95, 45)
        Me.LCICarrierTechDeg.Name = "LCICarrierTechDeg"
        Me.LCICarrierTechDeg.Size = New System.Drawing.Size(95, 45)
        Me.LCICarrierTechDeg.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICarrierTechDeg.Text = "Tech. Losses [dB]"
        Me.LCICarrierTechDeg.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCICarrierTechDeg.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICarrierTechDeg.TextSize = New System.Drawing.Size(85, 13)
        Me.LCICarrierTechDeg.TextToControlDistance = 2
        '
        'LCISquaringLoss
        '
        Me.LCISquaringLoss.Control = Me.SquaringLoss
        Me.LCISquaringLoss.CustomizationFormText = "Tech. Deg [dB]"
        Me.LCISquaringLoss.Location = New System.Drawing.Point(189, 0)
        Me.LCISquaringLoss.MaxSize = New System.Drawing.Size(0, 45)
        Me.LCISquaringLoss.MinSize = New System.Drawing.Size(98, 45)
        Me.LCISquaringLoss.Name = "LCISquaringLoss"
        Me.LCISquaringLoss.Size = New System.Drawing.Size(99, 45)
        Me.LCISquaringLoss.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISquaringLoss.Text = "Squaring Loss [dB]"
        Me.LCISquaringLoss.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCISquaringLoss.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCISquaringLoss.TextSize = New System.Drawing.Size(89, 13)
        Me.LCISquaringLoss.TextToControlDistance = 2
        '
        'LCIIficButton
        '
        Me.LCIIficButton.Control = Me.IficButton
        Me.LCIIficButton.Location = New System.Drawing.Point(0, 68)
        Me.LCIIficButton.MaxSize = New System.Drawing.Size(0, 24)
        Me.LCIIficButton.MinSize = New System.Drawing.Size(133, 24)
        Me.LCIIficButton.Name = "LCIIficButton"
        Me.LCIIficButton.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCIIficButton.Size = New System.Drawing.Size(490, 24)
        Me.LCIIficButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIIficButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIIficButton.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 92)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 33)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(490, 35)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'RecLoopSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 127)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "RecLoopSubForm"
        Me.Text = "RecLoopSubForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.CarrierLoopBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarrierLoopDeg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLoopBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLoopDeg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SquaringLoss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDataRecLoop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDataBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDataTechDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGCarrierRecoveryLoop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICarrierBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICarrierTechDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISquaringLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIficButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroupMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CarrierLoopBW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CarrierLoopDeg As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGCarrierRecoveryLoop As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCICarrierBW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICarrierTechDeg As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataLoopBW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataLoopDeg As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGDataRecLoop As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIDataBW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDataTechDeg As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IficButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIIficButton As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SquaringLoss As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCISquaringLoss As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
