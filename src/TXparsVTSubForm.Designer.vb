<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TXparsVTSubForm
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
        Me.TXPower = New DevExpress.XtraEditors.TextEdit()
        Me.FeederLoss = New DevExpress.XtraEditors.TextEdit()
        Me.AddAttenuation = New DevExpress.XtraEditors.TextEdit()
        Me.Frequency = New DevExpress.XtraEditors.TextEdit()
        Me.SymbolRate = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroupMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGHW = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCITXPower = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFeederLoss = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFrequency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISymbolRate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAddAttenuation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.TXPower.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeederLoss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddAttenuation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SymbolRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGHW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITXPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFeederLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISymbolRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAddAttenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.TXPower)
        Me.LayoutControl.Controls.Add(Me.FeederLoss)
        Me.LayoutControl.Controls.Add(Me.AddAttenuation)
        Me.LayoutControl.Controls.Add(Me.Frequency)
        Me.LayoutControl.Controls.Add(Me.SymbolRate)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.Root = Me.LayoutControlGroupMain
        Me.LayoutControl.Size = New System.Drawing.Size(450, 90)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'TXPower
        '
        Me.TXPower.Location = New System.Drawing.Point(5, 37)
        Me.TXPower.MaximumSize = New System.Drawing.Size(106, 0)
        Me.TXPower.MinimumSize = New System.Drawing.Size(106, 0)
        Me.TXPower.Name = "TXPower"
        Me.TXPower.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TXPower.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TXPower.Properties.Appearance.Options.UseBackColor = True
        Me.TXPower.Properties.Appearance.Options.UseBorderColor = True
        Me.TXPower.Properties.Appearance.Options.UseTextOptions = True
        Me.TXPower.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TXPower.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TXPower.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.TXPower.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.TXPower.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TXPower.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.TXPower.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TXPower.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TXPower.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TXPower.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TXPower.Size = New System.Drawing.Size(106, 20)
        Me.TXPower.StyleController = Me.LayoutControl
        Me.TXPower.TabIndex = 7
        '
        'FeederLoss
        '
        Me.FeederLoss.Location = New System.Drawing.Point(337, 37)
        Me.FeederLoss.MaximumSize = New System.Drawing.Size(106, 0)
        Me.FeederLoss.MinimumSize = New System.Drawing.Size(106, 0)
        Me.FeederLoss.Name = "FeederLoss"
        Me.FeederLoss.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.FeederLoss.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.FeederLoss.Properties.Appearance.Options.UseBackColor = True
        Me.FeederLoss.Properties.Appearance.Options.UseBorderColor = True
        Me.FeederLoss.Properties.Appearance.Options.UseTextOptions = True
        Me.FeederLoss.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.FeederLoss.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FeederLoss.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.FeederLoss.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.FeederLoss.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.FeederLoss.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.FeederLoss.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.FeederLoss.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.FeederLoss.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.FeederLoss.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.FeederLoss.Size = New System.Drawing.Size(106, 20)
        Me.FeederLoss.StyleController = Me.LayoutControl
        Me.FeederLoss.TabIndex = 5
        '
        'AddAttenuation
        '
        Me.AddAttenuation.Location = New System.Drawing.Point(138, 62)
        Me.AddAttenuation.Name = "AddAttenuation"
        Me.AddAttenuation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.AddAttenuation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AddAttenuation.Properties.Appearance.Options.UseBackColor = True
        Me.AddAttenuation.Properties.Appearance.Options.UseBorderColor = True
        Me.AddAttenuation.Properties.Appearance.Options.UseTextOptions = True
        Me.AddAttenuation.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AddAttenuation.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AddAttenuation.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.AddAttenuation.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.AddAttenuation.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.AddAttenuation.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.AddAttenuation.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.AddAttenuation.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.AddAttenuation.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AddAttenuation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AddAttenuation.Size = New System.Drawing.Size(84, 20)
        Me.AddAttenuation.StyleController = Me.LayoutControl
        Me.AddAttenuation.TabIndex = 11
        '
        'Frequency
        '
        Me.Frequency.Location = New System.Drawing.Point(115, 37)
        Me.Frequency.MinimumSize = New System.Drawing.Size(106, 0)
        Me.Frequency.Name = "Frequency"
        Me.Frequency.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Frequency.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Frequency.Properties.Appearance.Options.UseBackColor = True
        Me.Frequency.Properties.Appearance.Options.UseBorderColor = True
        Me.Frequency.Properties.Appearance.Options.UseTextOptions = True
        Me.Frequency.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Frequency.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Frequency.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Frequency.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.Frequency.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Frequency.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Frequency.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Frequency.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.Frequency.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Frequency.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Frequency.Size = New System.Drawing.Size(108, 20)
        Me.Frequency.StyleController = Me.LayoutControl
        Me.Frequency.TabIndex = 8
        '
        'SymbolRate
        '
        Me.SymbolRate.Location = New System.Drawing.Point(227, 37)
        Me.SymbolRate.MaximumSize = New System.Drawing.Size(106, 0)
        Me.SymbolRate.MinimumSize = New System.Drawing.Size(106, 0)
        Me.SymbolRate.Name = "SymbolRate"
        Me.SymbolRate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SymbolRate.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SymbolRate.Properties.Appearance.Options.UseBackColor = True
        Me.SymbolRate.Properties.Appearance.Options.UseBorderColor = True
        Me.SymbolRate.Properties.Appearance.Options.UseTextOptions = True
        Me.SymbolRate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SymbolRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SymbolRate.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.SymbolRate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.SymbolRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SymbolRate.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.SymbolRate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SymbolRate.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.SymbolRate.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SymbolRate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SymbolRate.Size = New System.Drawing.Size(106, 20)
        Me.SymbolRate.StyleController = Me.LayoutControl
        Me.SymbolRate.TabIndex = 6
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
        Me.LayoutControlGroupMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGHW})
        Me.LayoutControlGroupMain.Name = "Root"
        Me.LayoutControlGroupMain.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroupMain.Size = New System.Drawing.Size(450, 90)
        Me.LayoutControlGroupMain.TextVisible = False
        '
        'LCGHW
        '
        Me.LCGHW.CustomizationFormText = "LCGVTESHW"
        Me.LCGHW.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCITXPower, Me.LCIFeederLoss, Me.LCIFrequency, Me.LCISymbolRate, Me.LCIAddAttenuation, Me.EmptySpaceItem1, Me.EmptySpaceItem2})
        Me.LCGHW.Location = New System.Drawing.Point(0, 0)
        Me.LCGHW.Name = "LCGHW"
        Me.LCGHW.OptionsItemText.TextToControlDistance = 2
        Me.LCGHW.Size = New System.Drawing.Size(450, 90)
        Me.LCGHW.Text = "Transmission Settings"
        '
        'LCITXPower
        '
        Me.LCITXPower.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCITXPower.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCITXPower.Control = Me.TXPower
        Me.LCITXPower.CustomizationFormText = "TX Power "
        Me.LCITXPower.Location = New System.Drawing.Point(0, 0)
        Me.LCITXPower.Name = "LCITXPower"
        Me.LCITXPower.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITXPower.Size = New System.Drawing.Size(110, 39)
        Me.LCITXPower.Text = "TX Power [dBW]"
        Me.LCITXPower.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCITXPower.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITXPower.TextSize = New System.Drawing.Size(78, 13)
        Me.LCITXPower.TextToControlDistance = 2
        '
        'LCIFeederLoss
        '
        Me.LCIFeederLoss.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIFeederLoss.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIFeederLoss.Control = Me.FeederLoss
        Me.LCIFeederLoss.CustomizationFormText = "Feeder Loss"
        Me.LCIFeederLoss.Location = New System.Drawing.Point(332, 0)
        Me.LCIFeederLoss.Name = "LCIFeederLoss"
        Me.LCIFeederLoss.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIFeederLoss.Size = New System.Drawing.Size(110, 39)
        Me.LCIFeederLoss.Text = "Feeder Loss [dB]"
        Me.LCIFeederLoss.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIFeederLoss.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIFeederLoss.TextSize = New System.Drawing.Size(81, 13)
        Me.LCIFeederLoss.TextToControlDistance = 2
        '
        'LCIFrequency
        '
        Me.LCIFrequency.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIFrequency.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIFrequency.Control = Me.Frequency
        Me.LCIFrequency.CustomizationFormText = "Frequency"
        Me.LCIFrequency.Location = New System.Drawing.Point(110, 0)
        Me.LCIFrequency.Name = "LCIFrequency"
        Me.LCIFrequency.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIFrequency.Size = New System.Drawing.Size(112, 39)
        Me.LCIFrequency.Text = " Frequency [GHz]"
        Me.LCIFrequency.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIFrequency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIFrequency.TextSize = New System.Drawing.Size(84, 13)
        Me.LCIFrequency.TextToControlDistance = 2
        '
        'LCISymbolRate
        '
        Me.LCISymbolRate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCISymbolRate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCISymbolRate.Control = Me.SymbolRate
        Me.LCISymbolRate.CustomizationFormText = "Symbol Rate"
        Me.LCISymbolRate.Location = New System.Drawing.Point(222, 0)
        Me.LCISymbolRate.Name = "LCISymbolRate"
        Me.LCISymbolRate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISymbolRate.Size = New System.Drawing.Size(110, 39)
        Me.LCISymbolRate.Text = "Symbol Rate [ks/s]"
        Me.LCISymbolRate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCISymbolRate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCISymbolRate.TextSize = New System.Drawing.Size(90, 13)
        Me.LCISymbolRate.TextToControlDistance = 2
        '
        'LCIAddAttenuation
        '
        Me.LCIAddAttenuation.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIAddAttenuation.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIAddAttenuation.Control = Me.AddAttenuation
        Me.LCIAddAttenuation.CustomizationFormText = "Add. Attenuation"
        Me.LCIAddAttenuation.Location = New System.Drawing.Point(0, 39)
        Me.LCIAddAttenuation.Name = "LCIAddAttenuation"
        Me.LCIAddAttenuation.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LCIAddAttenuation.Size = New System.Drawing.Size(222, 28)
        Me.LCIAddAttenuation.Text = "Additional Attenuation [dB]"
        Me.LCIAddAttenuation.TextSize = New System.Drawing.Size(130, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(222, 39)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(220, 28)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(442, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(2, 67)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'TXparsVTSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 90)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "TXparsVTSubForm"
        Me.Text = "TXparsVT"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.TXPower.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeederLoss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddAttenuation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SymbolRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGHW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITXPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFeederLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISymbolRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAddAttenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroupMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TXPower As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FeederLoss As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AddAttenuation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Frequency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SymbolRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGHW As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCITXPower As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIFeederLoss As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAddAttenuation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIFrequency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISymbolRate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
