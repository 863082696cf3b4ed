<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TXParsSubForm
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
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Frequency = New DevExpress.XtraEditors.TextEdit()
        Me.AddAttenuation = New DevExpress.XtraEditors.TextEdit()
        Me.PolarizationLoss = New DevExpress.XtraEditors.TextEdit()
        Me.SymbolRate = New DevExpress.XtraEditors.TextEdit()
        Me.TXPower = New DevExpress.XtraEditors.TextEdit()
        Me.TransmVisible = New DevExpress.XtraEditors.CheckButton()
        Me.TXButterworth = New DevExpress.XtraEditors.SimpleButton()
        Me.VcmAcmButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ExclusionButton = New DevExpress.XtraEditors.SimpleButton()
        Me.FeederLoss = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGHW = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIFrequency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAddAttenuation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPolarizationLoss = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISymbolRate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITXPower = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGButtons = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCITransOption = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFeederLoss = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DutyCycleValue = New DevExpress.XtraEditors.TextEdit()
        Me.LCIDutyCycle = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddAttenuation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PolarizationLoss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SymbolRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXPower.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeederLoss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGHW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAddAttenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPolarizationLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISymbolRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITXPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITransOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFeederLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyCycleValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDutyCycle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.Frequency)
        Me.LayoutControl1.Controls.Add(Me.AddAttenuation)
        Me.LayoutControl1.Controls.Add(Me.PolarizationLoss)
        Me.LayoutControl1.Controls.Add(Me.SymbolRate)
        Me.LayoutControl1.Controls.Add(Me.TXPower)
        Me.LayoutControl1.Controls.Add(Me.TransmVisible)
        Me.LayoutControl1.Controls.Add(Me.TXButterworth)
        Me.LayoutControl1.Controls.Add(Me.VcmAcmButton)
        Me.LayoutControl1.Controls.Add(Me.ExclusionButton)
        Me.LayoutControl1.Controls.Add(Me.FeederLoss)
        Me.LayoutControl1.Controls.Add(Me.DutyCycleValue)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(490, 103)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Frequency
        '
        Me.Frequency.Location = New System.Drawing.Point(95, 37)
        Me.Frequency.MaximumSize = New System.Drawing.Size(85, 0)
        Me.Frequency.MinimumSize = New System.Drawing.Size(86, 0)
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
        Me.Frequency.Size = New System.Drawing.Size(86, 20)
        Me.Frequency.StyleController = Me.LayoutControl1
        Me.Frequency.TabIndex = 8
        '
        'AddAttenuation
        '
        Me.AddAttenuation.Location = New System.Drawing.Point(95, 76)
        Me.AddAttenuation.MaximumSize = New System.Drawing.Size(86, 0)
        Me.AddAttenuation.MinimumSize = New System.Drawing.Size(86, 0)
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
        Me.AddAttenuation.Size = New System.Drawing.Size(86, 20)
        Me.AddAttenuation.StyleController = Me.LayoutControl1
        Me.AddAttenuation.TabIndex = 11
        '
        'PolarizationLoss
        '
        Me.PolarizationLoss.Location = New System.Drawing.Point(5, 76)
        Me.PolarizationLoss.MaximumSize = New System.Drawing.Size(86, 0)
        Me.PolarizationLoss.MinimumSize = New System.Drawing.Size(86, 0)
        Me.PolarizationLoss.Name = "PolarizationLoss"
        Me.PolarizationLoss.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.PolarizationLoss.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.PolarizationLoss.Properties.Appearance.Options.UseBackColor = True
        Me.PolarizationLoss.Properties.Appearance.Options.UseBorderColor = True
        Me.PolarizationLoss.Properties.Appearance.Options.UseTextOptions = True
        Me.PolarizationLoss.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PolarizationLoss.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PolarizationLoss.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.PolarizationLoss.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.PolarizationLoss.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PolarizationLoss.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.PolarizationLoss.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PolarizationLoss.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.PolarizationLoss.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PolarizationLoss.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PolarizationLoss.Size = New System.Drawing.Size(86, 20)
        Me.PolarizationLoss.StyleController = Me.LayoutControl1
        Me.PolarizationLoss.TabIndex = 5
        '
        'SymbolRate
        '
        Me.SymbolRate.Location = New System.Drawing.Point(185, 37)
        Me.SymbolRate.MaximumSize = New System.Drawing.Size(85, 0)
        Me.SymbolRate.MinimumSize = New System.Drawing.Size(86, 0)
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
        Me.SymbolRate.Size = New System.Drawing.Size(86, 20)
        Me.SymbolRate.StyleController = Me.LayoutControl1
        Me.SymbolRate.TabIndex = 6
        '
        'TXPower
        '
        Me.TXPower.Location = New System.Drawing.Point(5, 37)
        Me.TXPower.MaximumSize = New System.Drawing.Size(85, 0)
        Me.TXPower.MinimumSize = New System.Drawing.Size(86, 0)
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
        Me.TXPower.Size = New System.Drawing.Size(86, 20)
        Me.TXPower.StyleController = Me.LayoutControl1
        Me.TXPower.TabIndex = 7
        '
        'TransmVisible
        '
        Me.TransmVisible.AllowFocus = False
        Me.TransmVisible.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.TransmVisible.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.TransmVisible.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransmVisible.Appearance.ForeColor = System.Drawing.Color.White
        Me.TransmVisible.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TransmVisible.Appearance.Options.UseBackColor = True
        Me.TransmVisible.Appearance.Options.UseBorderColor = True
        Me.TransmVisible.Appearance.Options.UseFont = True
        Me.TransmVisible.Appearance.Options.UseForeColor = True
        Me.TransmVisible.AppearancePressed.BackColor = System.Drawing.Color.SteelBlue
        Me.TransmVisible.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.TransmVisible.AppearancePressed.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.TransmVisible.AppearancePressed.Options.UseBackColor = True
        Me.TransmVisible.AppearancePressed.Options.UseForeColor = True
        Me.TransmVisible.Checked = True
        Me.TransmVisible.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TransmVisible.Location = New System.Drawing.Point(275, 22)
        Me.TransmVisible.MaximumSize = New System.Drawing.Size(103, 35)
        Me.TransmVisible.MinimumSize = New System.Drawing.Size(103, 35)
        Me.TransmVisible.Name = "TransmVisible"
        Me.TransmVisible.Size = New System.Drawing.Size(103, 35)
        Me.TransmVisible.StyleController = Me.LayoutControl1
        Me.TransmVisible.TabIndex = 13
        Me.TransmVisible.Text = "TRANSMISSION " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DURING VISIBILITY"
        '
        'TXButterworth
        '
        Me.TXButterworth.AllowFocus = False
        Me.TXButterworth.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.TXButterworth.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.TXButterworth.Appearance.Font = New System.Drawing.Font("Tahoma", 6.25!, System.Drawing.FontStyle.Bold)
        Me.TXButterworth.Appearance.ForeColor = System.Drawing.Color.White
        Me.TXButterworth.Appearance.Options.UseBackColor = True
        Me.TXButterworth.Appearance.Options.UseBorderColor = True
        Me.TXButterworth.Appearance.Options.UseFont = True
        Me.TXButterworth.Appearance.Options.UseForeColor = True
        Me.TXButterworth.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.TXButterworth.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TXButterworth.AppearanceDisabled.Options.UseBackColor = True
        Me.TXButterworth.AppearanceDisabled.Options.UseForeColor = True
        Me.TXButterworth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TXButterworth.Location = New System.Drawing.Point(365, 61)
        Me.TXButterworth.MaximumSize = New System.Drawing.Size(95, 0)
        Me.TXButterworth.MinimumSize = New System.Drawing.Size(58, 35)
        Me.TXButterworth.Name = "TXButterworth"
        Me.TXButterworth.Size = New System.Drawing.Size(58, 35)
        Me.TXButterworth.StyleController = Me.LayoutControl1
        Me.TXButterworth.TabIndex = 15
        Me.TXButterworth.Text = "BUTTERW." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FILTER"
        '
        'VcmAcmButton
        '
        Me.VcmAcmButton.AllowFocus = False
        Me.VcmAcmButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.VcmAcmButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.VcmAcmButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.25!, System.Drawing.FontStyle.Bold)
        Me.VcmAcmButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.VcmAcmButton.Appearance.Options.UseBackColor = True
        Me.VcmAcmButton.Appearance.Options.UseBorderColor = True
        Me.VcmAcmButton.Appearance.Options.UseFont = True
        Me.VcmAcmButton.Appearance.Options.UseForeColor = True
        Me.VcmAcmButton.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.VcmAcmButton.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.VcmAcmButton.AppearanceDisabled.Options.UseBackColor = True
        Me.VcmAcmButton.AppearanceDisabled.Options.UseForeColor = True
        Me.VcmAcmButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VcmAcmButton.Location = New System.Drawing.Point(427, 61)
        Me.VcmAcmButton.MaximumSize = New System.Drawing.Size(63, 0)
        Me.VcmAcmButton.MinimumSize = New System.Drawing.Size(58, 35)
        Me.VcmAcmButton.Name = "VcmAcmButton"
        Me.VcmAcmButton.Size = New System.Drawing.Size(58, 35)
        Me.VcmAcmButton.StyleController = Me.LayoutControl1
        Me.VcmAcmButton.TabIndex = 15
        Me.VcmAcmButton.Text = "VCM/ACM"
        '
        'ExclusionButton
        '
        Me.ExclusionButton.AllowFocus = False
        Me.ExclusionButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.ExclusionButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ExclusionButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.25!, System.Drawing.FontStyle.Bold)
        Me.ExclusionButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.ExclusionButton.Appearance.Options.UseBackColor = True
        Me.ExclusionButton.Appearance.Options.UseBorderColor = True
        Me.ExclusionButton.Appearance.Options.UseFont = True
        Me.ExclusionButton.Appearance.Options.UseForeColor = True
        Me.ExclusionButton.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.ExclusionButton.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ExclusionButton.AppearanceDisabled.Options.UseBackColor = True
        Me.ExclusionButton.AppearanceDisabled.Options.UseForeColor = True
        Me.ExclusionButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExclusionButton.Location = New System.Drawing.Point(382, 22)
        Me.ExclusionButton.MaximumSize = New System.Drawing.Size(103, 35)
        Me.ExclusionButton.MinimumSize = New System.Drawing.Size(103, 35)
        Me.ExclusionButton.Name = "ExclusionButton"
        Me.ExclusionButton.Size = New System.Drawing.Size(103, 35)
        Me.ExclusionButton.StyleController = Me.LayoutControl1
        Me.ExclusionButton.TabIndex = 15
        Me.ExclusionButton.Text = "VICTIM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EXCLUSION CONE"
        '
        'FeederLoss
        '
        Me.FeederLoss.Location = New System.Drawing.Point(185, 76)
        Me.FeederLoss.MaximumSize = New System.Drawing.Size(86, 0)
        Me.FeederLoss.MinimumSize = New System.Drawing.Size(86, 0)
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
        Me.FeederLoss.Size = New System.Drawing.Size(86, 20)
        Me.FeederLoss.StyleController = Me.LayoutControl1
        Me.FeederLoss.TabIndex = 5
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGHW})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(490, 103)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGHW
        '
        Me.LCGHW.CustomizationFormText = "LCGVTESHW"
        Me.LCGHW.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIFrequency, Me.LCIAddAttenuation, Me.LCIPolarizationLoss, Me.LCISymbolRate, Me.LCITXPower, Me.LCGButtons, Me.LCIFeederLoss})
        Me.LCGHW.Location = New System.Drawing.Point(0, 0)
        Me.LCGHW.Name = "LCGHW"
        Me.LCGHW.OptionsItemText.TextToControlDistance = 2
        Me.LCGHW.Size = New System.Drawing.Size(490, 103)
        Me.LCGHW.Text = "Transmission Settings"
        '
        'LCIFrequency
        '
        Me.LCIFrequency.Control = Me.Frequency
        Me.LCIFrequency.CustomizationFormText = " Frequency [GHz]"
        Me.LCIFrequency.Location = New System.Drawing.Point(90, 0)
        Me.LCIFrequency.Name = "LCIFrequency"
        Me.LCIFrequency.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIFrequency.Size = New System.Drawing.Size(90, 39)
        Me.LCIFrequency.Text = " Frequency [GHz]"
        Me.LCIFrequency.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIFrequency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIFrequency.TextSize = New System.Drawing.Size(84, 13)
        Me.LCIFrequency.TextToControlDistance = 2
        '
        'LCIAddAttenuation
        '
        Me.LCIAddAttenuation.Control = Me.AddAttenuation
        Me.LCIAddAttenuation.CustomizationFormText = "Add. Attenuation"
        Me.LCIAddAttenuation.Location = New System.Drawing.Point(90, 39)
        Me.LCIAddAttenuation.Name = "LCIAddAttenuation"
        Me.LCIAddAttenuation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAddAttenuation.Size = New System.Drawing.Size(90, 41)
        Me.LCIAddAttenuation.Text = "Add. Atten. [dB]"
        Me.LCIAddAttenuation.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAddAttenuation.TextSize = New System.Drawing.Size(80, 13)
        '
        'LCIPolarizationLoss
        '
        Me.LCIPolarizationLoss.Control = Me.PolarizationLoss
        Me.LCIPolarizationLoss.CustomizationFormText = "Feeder Loss"
        Me.LCIPolarizationLoss.Location = New System.Drawing.Point(0, 39)
        Me.LCIPolarizationLoss.Name = "LCIPolarizationLoss"
        Me.LCIPolarizationLoss.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPolarizationLoss.Size = New System.Drawing.Size(90, 41)
        Me.LCIPolarizationLoss.Text = "Polar. Loss [dB]"
        Me.LCIPolarizationLoss.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIPolarizationLoss.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIPolarizationLoss.TextSize = New System.Drawing.Size(75, 13)
        Me.LCIPolarizationLoss.TextToControlDistance = 2
        '
        'LCISymbolRate
        '
        Me.LCISymbolRate.Control = Me.SymbolRate
        Me.LCISymbolRate.CustomizationFormText = "Symbol Rate [ks/s]"
        Me.LCISymbolRate.Location = New System.Drawing.Point(180, 0)
        Me.LCISymbolRate.Name = "LCISymbolRate"
        Me.LCISymbolRate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISymbolRate.Size = New System.Drawing.Size(90, 39)
        Me.LCISymbolRate.Text = "Sym. Rate [ks/s]"
        Me.LCISymbolRate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCISymbolRate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCISymbolRate.TextSize = New System.Drawing.Size(80, 13)
        Me.LCISymbolRate.TextToControlDistance = 2
        '
        'LCITXPower
        '
        Me.LCITXPower.Control = Me.TXPower
        Me.LCITXPower.CustomizationFormText = "TX Power [dBW]"
        Me.LCITXPower.Location = New System.Drawing.Point(0, 0)
        Me.LCITXPower.Name = "LCITXPower"
        Me.LCITXPower.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITXPower.Size = New System.Drawing.Size(90, 39)
        Me.LCITXPower.Text = "TX Power [dBW]"
        Me.LCITXPower.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCITXPower.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITXPower.TextSize = New System.Drawing.Size(78, 13)
        Me.LCITXPower.TextToControlDistance = 2
        '
        'LCGButtons
        '
        Me.LCGButtons.CustomizationFormText = "LCGButtons"
        Me.LCGButtons.GroupBordersVisible = False
        Me.LCGButtons.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCITransOption, Me.LayoutControlItem3, Me.LayoutControlGroup2})
        Me.LCGButtons.Location = New System.Drawing.Point(270, 0)
        Me.LCGButtons.Name = "LCGButtons"
        Me.LCGButtons.OptionsItemText.TextToControlDistance = 5
        Me.LCGButtons.Size = New System.Drawing.Size(214, 80)
        Me.LCGButtons.TextLocation = DevExpress.Utils.Locations.[Default]
        '
        'LCITransOption
        '
        Me.LCITransOption.Control = Me.TransmVisible
        Me.LCITransOption.CustomizationFormText = "Transmission:"
        Me.LCITransOption.Location = New System.Drawing.Point(0, 0)
        Me.LCITransOption.Name = "LCITransOption"
        Me.LCITransOption.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITransOption.Size = New System.Drawing.Size(107, 39)
        Me.LCITransOption.Text = "Transmission:"
        Me.LCITransOption.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITransOption.TextSize = New System.Drawing.Size(0, 0)
        Me.LCITransOption.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.ExclusionButton
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(107, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(107, 39)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LCIDutyCycle})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 39)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(214, 41)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TXButterworth
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(90, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(62, 41)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.VcmAcmButton
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(152, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(62, 41)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCIFeederLoss
        '
        Me.LCIFeederLoss.Control = Me.FeederLoss
        Me.LCIFeederLoss.CustomizationFormText = "Feeder Loss"
        Me.LCIFeederLoss.Location = New System.Drawing.Point(180, 39)
        Me.LCIFeederLoss.Name = "LCIFeederLoss"
        Me.LCIFeederLoss.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIFeederLoss.Size = New System.Drawing.Size(90, 41)
        Me.LCIFeederLoss.Text = "Feeder Loss [dB]"
        Me.LCIFeederLoss.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIFeederLoss.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIFeederLoss.TextSize = New System.Drawing.Size(81, 13)
        Me.LCIFeederLoss.TextToControlDistance = 2
        '
        'DutyCycleValue
        '
        Me.DutyCycleValue.Location = New System.Drawing.Point(275, 76)
        Me.DutyCycleValue.MaximumSize = New System.Drawing.Size(86, 0)
        Me.DutyCycleValue.MinimumSize = New System.Drawing.Size(86, 0)
        Me.DutyCycleValue.Name = "DutyCycleValue"
        Me.DutyCycleValue.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.DutyCycleValue.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DutyCycleValue.Properties.Appearance.Options.UseBackColor = True
        Me.DutyCycleValue.Properties.Appearance.Options.UseBorderColor = True
        Me.DutyCycleValue.Properties.Appearance.Options.UseTextOptions = True
        Me.DutyCycleValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DutyCycleValue.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.DutyCycleValue.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.DutyCycleValue.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.DutyCycleValue.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.DutyCycleValue.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DutyCycleValue.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.DutyCycleValue.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.DutyCycleValue.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DutyCycleValue.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.DutyCycleValue.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.DutyCycleValue.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.DutyCycleValue.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DutyCycleValue.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DutyCycleValue.Size = New System.Drawing.Size(86, 20)
        Me.DutyCycleValue.StyleController = Me.LayoutControl1
        Me.DutyCycleValue.TabIndex = 5
        '
        'LCIDutyCycle
        '
        Me.LCIDutyCycle.Control = Me.DutyCycleValue
        Me.LCIDutyCycle.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIDutyCycle.Location = New System.Drawing.Point(0, 0)
        Me.LCIDutyCycle.Name = "LCIDutyCycle"
        Me.LCIDutyCycle.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDutyCycle.Size = New System.Drawing.Size(90, 41)
        Me.LCIDutyCycle.Text = "Duty Cycle [%]"
        Me.LCIDutyCycle.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIDutyCycle.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDutyCycle.TextSize = New System.Drawing.Size(74, 13)
        Me.LCIDutyCycle.TextToControlDistance = 2
        '
        'TXParsSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 103)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "TXParsSubForm"
        Me.Text = "TXParsSubForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddAttenuation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PolarizationLoss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SymbolRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXPower.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeederLoss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGHW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAddAttenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPolarizationLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISymbolRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITXPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGButtons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITransOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFeederLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DutyCycleValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDutyCycle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Frequency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AddAttenuation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PolarizationLoss As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SymbolRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TXPower As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TransmVisible As DevExpress.XtraEditors.CheckButton
    Friend WithEvents TXButterworth As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents VcmAcmButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ExclusionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCGHW As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIFrequency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAddAttenuation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPolarizationLoss As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISymbolRate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITXPower As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGButtons As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCITransOption As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FeederLoss As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIFeederLoss As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DutyCycleValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIDutyCycle As DevExpress.XtraLayout.LayoutControlItem
End Class
