<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModulationSubForm2
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    'Non utilizzare l'editor del codice per modificarla.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Mod0 = New DevExpress.XtraEditors.CheckButton()
        Me.IficButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ModulationType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CarrierSupp = New DevExpress.XtraEditors.TextEdit()
        Me.TMLoss = New DevExpress.XtraEditors.TextEdit()
        Me.ModulationIndex = New DevExpress.XtraEditors.TextEdit()
        Me.Subcarrier = New DevExpress.XtraEditors.TextEdit()
        Me.ChipRate = New DevExpress.XtraEditors.TextEdit()
        Me.InfoRate = New DevExpress.XtraEditors.TextEdit()
        Me.DespLoss = New DevExpress.XtraEditors.TextEdit()
        Me.ProcessingGain = New DevExpress.XtraEditors.TextEdit()
        Me.ToneLevelIFMS = New DevExpress.XtraEditors.TextEdit()
        Me.CodeLevelIFMS = New DevExpress.XtraEditors.TextEdit()
        Me.Mod225 = New DevExpress.XtraEditors.CheckButton()
        Me.Mod45 = New DevExpress.XtraEditors.CheckButton()
        Me.Leakage = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGModulation = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGStdPars = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptyBottomRight = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIDespLoss = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptyBottomLeft = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIProcGain = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITMLoss = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICarrierSupp = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILeakage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGIFMS = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIToneLevelIFMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICodeLevelIFMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGAuxPars = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIInfoRate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIChipRate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISubcarrier = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIModulationIndex = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptyTopRight = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptyTopLeft = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIModulationType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIButton = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.ModulationType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarrierSupp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TMLoss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModulationIndex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Subcarrier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChipRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DespLoss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcessingGain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToneLevelIFMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeLevelIFMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Leakage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGModulation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGStdPars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptyBottomRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDespLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptyBottomLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIProcGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITMLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICarrierSupp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILeakage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGIFMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIToneLevelIFMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICodeLevelIFMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGAuxPars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInfoRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChipRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISubcarrier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIModulationIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptyTopRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptyTopLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIModulationType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.LabelControl1)
        Me.LayoutControl.Controls.Add(Me.Mod0)
        Me.LayoutControl.Controls.Add(Me.IficButton)
        Me.LayoutControl.Controls.Add(Me.ModulationType)
        Me.LayoutControl.Controls.Add(Me.CarrierSupp)
        Me.LayoutControl.Controls.Add(Me.TMLoss)
        Me.LayoutControl.Controls.Add(Me.ModulationIndex)
        Me.LayoutControl.Controls.Add(Me.Subcarrier)
        Me.LayoutControl.Controls.Add(Me.ChipRate)
        Me.LayoutControl.Controls.Add(Me.InfoRate)
        Me.LayoutControl.Controls.Add(Me.DespLoss)
        Me.LayoutControl.Controls.Add(Me.ProcessingGain)
        Me.LayoutControl.Controls.Add(Me.ToneLevelIFMS)
        Me.LayoutControl.Controls.Add(Me.CodeLevelIFMS)
        Me.LayoutControl.Controls.Add(Me.Mod225)
        Me.LayoutControl.Controls.Add(Me.Mod45)
        Me.LayoutControl.Controls.Add(Me.Leakage)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(890, 311, 450, 400)
        Me.LayoutControl.Root = Me.LayoutControlGroup
        Me.LayoutControl.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(596, 88)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(0, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 12)
        Me.LabelControl1.StyleController = Me.LayoutControl
        Me.LabelControl1.TabIndex = 20
        Me.LabelControl1.Text = "  Tone Mod. Index  "
        '
        'Mod0
        '
        Me.Mod0.AllowFocus = False
        Me.Mod0.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.Mod0.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Mod0.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.Mod0.Appearance.Options.UseBackColor = True
        Me.Mod0.Appearance.Options.UseBorderColor = True
        Me.Mod0.Appearance.Options.UseFont = True
        Me.Mod0.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.Mod0.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.Mod0.AppearanceDisabled.Options.UseBackColor = True
        Me.Mod0.AppearanceDisabled.Options.UseForeColor = True
        Me.Mod0.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.Mod0.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Mod0.AppearancePressed.Options.UseBackColor = True
        Me.Mod0.AppearancePressed.Options.UseForeColor = True
        Me.Mod0.Checked = True
        Me.Mod0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mod0.Enabled = False
        Me.Mod0.Location = New System.Drawing.Point(596, 103)
        Me.Mod0.MaximumSize = New System.Drawing.Size(30, 16)
        Me.Mod0.MinimumSize = New System.Drawing.Size(30, 16)
        Me.Mod0.Name = "Mod0"
        Me.Mod0.Size = New System.Drawing.Size(30, 16)
        Me.Mod0.StyleController = Me.LayoutControl
        Me.Mod0.TabIndex = 19
        Me.Mod0.Text = "0°"
        '
        'IficButton
        '
        Me.IficButton.AllowFocus = False
        Me.IficButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.IficButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.IficButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.IficButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.IficButton.Appearance.Options.UseBackColor = True
        Me.IficButton.Appearance.Options.UseBorderColor = True
        Me.IficButton.Appearance.Options.UseFont = True
        Me.IficButton.Appearance.Options.UseForeColor = True
        Me.IficButton.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.IficButton.AppearanceHovered.Options.UseBackColor = True
        Me.IficButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IficButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.IficButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.IficButton.ImageOptions.ImageUri.Uri = "Backward;GrayScaled"
        Me.IficButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.IficButton.Location = New System.Drawing.Point(2, 2)
        Me.IficButton.Margin = New System.Windows.Forms.Padding(0)
        Me.IficButton.MinimumSize = New System.Drawing.Size(0, 98)
        Me.IficButton.Name = "IficButton"
        Me.IficButton.Size = New System.Drawing.Size(38, 121)
        Me.IficButton.StyleController = Me.LayoutControl
        Me.IficButton.TabIndex = 18
        Me.IficButton.Text = "Ific"
        '
        'ModulationType
        '
        Me.ModulationType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ModulationType.Location = New System.Drawing.Point(45, 20)
        Me.ModulationType.MaximumSize = New System.Drawing.Size(0, 24)
        Me.ModulationType.MinimumSize = New System.Drawing.Size(0, 24)
        Me.ModulationType.Name = "ModulationType"
        Me.ModulationType.Properties.AllowFocused = False
        Me.ModulationType.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ModulationType.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ModulationType.Properties.Appearance.Options.UseBackColor = True
        Me.ModulationType.Properties.Appearance.Options.UseBorderColor = True
        Me.ModulationType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        SerializableAppearanceObject2.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject2.Options.UseBorderColor = True
        Me.ModulationType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ModulationType.Properties.Items.AddRange(New Object() {"Carrier Only", "BPSK", "QPSK", "8PSK", "16PSK", "Sinewave Subcarrier", "Squarewave Subcarrier", "BI-PHASE", "Hybrid Ranging Signal", "Ranging Signal", "Interference Power Density"})
        Me.ModulationType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ModulationType.Size = New System.Drawing.Size(764, 24)
        Me.ModulationType.StyleController = Me.LayoutControl
        Me.ModulationType.TabIndex = 16
        '
        'CarrierSupp
        '
        Me.CarrierSupp.Enabled = False
        Me.CarrierSupp.Location = New System.Drawing.Point(156, 100)
        Me.CarrierSupp.Name = "CarrierSupp"
        Me.CarrierSupp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CarrierSupp.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CarrierSupp.Properties.Appearance.Options.UseBackColor = True
        Me.CarrierSupp.Properties.Appearance.Options.UseBorderColor = True
        Me.CarrierSupp.Properties.Appearance.Options.UseTextOptions = True
        Me.CarrierSupp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CarrierSupp.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CarrierSupp.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.CarrierSupp.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.CarrierSupp.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.CarrierSupp.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CarrierSupp.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.CarrierSupp.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.CarrierSupp.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CarrierSupp.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.CarrierSupp.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.CarrierSupp.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.CarrierSupp.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CarrierSupp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CarrierSupp.Size = New System.Drawing.Size(106, 20)
        Me.CarrierSupp.StyleController = Me.LayoutControl
        Me.CarrierSupp.TabIndex = 10
        '
        'TMLoss
        '
        Me.TMLoss.Enabled = False
        Me.TMLoss.Location = New System.Drawing.Point(486, 100)
        Me.TMLoss.Name = "TMLoss"
        Me.TMLoss.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TMLoss.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TMLoss.Properties.Appearance.Options.UseBackColor = True
        Me.TMLoss.Properties.Appearance.Options.UseBorderColor = True
        Me.TMLoss.Properties.Appearance.Options.UseTextOptions = True
        Me.TMLoss.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TMLoss.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TMLoss.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.TMLoss.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TMLoss.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TMLoss.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TMLoss.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.TMLoss.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.TMLoss.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TMLoss.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.TMLoss.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TMLoss.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TMLoss.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TMLoss.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TMLoss.Size = New System.Drawing.Size(106, 20)
        Me.TMLoss.StyleController = Me.LayoutControl
        Me.TMLoss.TabIndex = 9
        '
        'ModulationIndex
        '
        Me.ModulationIndex.Location = New System.Drawing.Point(173, 61)
        Me.ModulationIndex.Name = "ModulationIndex"
        Me.ModulationIndex.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ModulationIndex.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.ModulationIndex.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ModulationIndex.Properties.Appearance.Options.UseBackColor = True
        Me.ModulationIndex.Properties.Appearance.Options.UseBorderColor = True
        Me.ModulationIndex.Properties.Appearance.Options.UseTextOptions = True
        Me.ModulationIndex.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ModulationIndex.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ModulationIndex.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ModulationIndex.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ModulationIndex.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ModulationIndex.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ModulationIndex.Size = New System.Drawing.Size(106, 20)
        Me.ModulationIndex.StyleController = Me.LayoutControl
        Me.ModulationIndex.TabIndex = 17
        '
        'Subcarrier
        '
        Me.Subcarrier.Location = New System.Drawing.Point(283, 61)
        Me.Subcarrier.Name = "Subcarrier"
        Me.Subcarrier.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Subcarrier.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Subcarrier.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Subcarrier.Properties.Appearance.Options.UseBackColor = True
        Me.Subcarrier.Properties.Appearance.Options.UseBorderColor = True
        Me.Subcarrier.Properties.Appearance.Options.UseTextOptions = True
        Me.Subcarrier.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Subcarrier.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Subcarrier.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Subcarrier.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Subcarrier.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Subcarrier.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Subcarrier.Size = New System.Drawing.Size(106, 20)
        Me.Subcarrier.StyleController = Me.LayoutControl
        Me.Subcarrier.TabIndex = 17
        '
        'ChipRate
        '
        Me.ChipRate.Location = New System.Drawing.Point(393, 61)
        Me.ChipRate.Name = "ChipRate"
        Me.ChipRate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ChipRate.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.ChipRate.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ChipRate.Properties.Appearance.Options.UseBackColor = True
        Me.ChipRate.Properties.Appearance.Options.UseBorderColor = True
        Me.ChipRate.Properties.Appearance.Options.UseTextOptions = True
        Me.ChipRate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChipRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChipRate.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ChipRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ChipRate.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ChipRate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ChipRate.Size = New System.Drawing.Size(106, 20)
        Me.ChipRate.StyleController = Me.LayoutControl
        Me.ChipRate.TabIndex = 17
        '
        'InfoRate
        '
        Me.InfoRate.Location = New System.Drawing.Point(503, 61)
        Me.InfoRate.Name = "InfoRate"
        Me.InfoRate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.InfoRate.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.InfoRate.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InfoRate.Properties.Appearance.Options.UseBackColor = True
        Me.InfoRate.Properties.Appearance.Options.UseBorderColor = True
        Me.InfoRate.Properties.Appearance.Options.UseTextOptions = True
        Me.InfoRate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.InfoRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoRate.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.InfoRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.InfoRate.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.InfoRate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InfoRate.Size = New System.Drawing.Size(106, 20)
        Me.InfoRate.StyleController = Me.LayoutControl
        Me.InfoRate.TabIndex = 17
        '
        'DespLoss
        '
        Me.DespLoss.Enabled = False
        Me.DespLoss.Location = New System.Drawing.Point(266, 100)
        Me.DespLoss.Name = "DespLoss"
        Me.DespLoss.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.DespLoss.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.DespLoss.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DespLoss.Properties.Appearance.Options.UseBackColor = True
        Me.DespLoss.Properties.Appearance.Options.UseBorderColor = True
        Me.DespLoss.Properties.Appearance.Options.UseTextOptions = True
        Me.DespLoss.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DespLoss.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DespLoss.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.DespLoss.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.DespLoss.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.DespLoss.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DespLoss.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.DespLoss.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DespLoss.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.DespLoss.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DespLoss.Size = New System.Drawing.Size(106, 20)
        Me.DespLoss.StyleController = Me.LayoutControl
        Me.DespLoss.TabIndex = 17
        '
        'ProcessingGain
        '
        Me.ProcessingGain.Enabled = False
        Me.ProcessingGain.Location = New System.Drawing.Point(376, 100)
        Me.ProcessingGain.Name = "ProcessingGain"
        Me.ProcessingGain.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProcessingGain.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.ProcessingGain.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ProcessingGain.Properties.Appearance.Options.UseBackColor = True
        Me.ProcessingGain.Properties.Appearance.Options.UseBorderColor = True
        Me.ProcessingGain.Properties.Appearance.Options.UseTextOptions = True
        Me.ProcessingGain.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ProcessingGain.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProcessingGain.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.ProcessingGain.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.ProcessingGain.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.ProcessingGain.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProcessingGain.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ProcessingGain.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ProcessingGain.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ProcessingGain.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ProcessingGain.Size = New System.Drawing.Size(106, 20)
        Me.ProcessingGain.StyleController = Me.LayoutControl
        Me.ProcessingGain.TabIndex = 17
        '
        'ToneLevelIFMS
        '
        Me.ToneLevelIFMS.Enabled = False
        Me.ToneLevelIFMS.Location = New System.Drawing.Point(693, 100)
        Me.ToneLevelIFMS.Name = "ToneLevelIFMS"
        Me.ToneLevelIFMS.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ToneLevelIFMS.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ToneLevelIFMS.Properties.Appearance.Options.UseBackColor = True
        Me.ToneLevelIFMS.Properties.Appearance.Options.UseBorderColor = True
        Me.ToneLevelIFMS.Properties.Appearance.Options.UseTextOptions = True
        Me.ToneLevelIFMS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ToneLevelIFMS.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToneLevelIFMS.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.ToneLevelIFMS.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.ToneLevelIFMS.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.ToneLevelIFMS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToneLevelIFMS.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ToneLevelIFMS.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.ToneLevelIFMS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ToneLevelIFMS.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ToneLevelIFMS.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ToneLevelIFMS.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.ToneLevelIFMS.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ToneLevelIFMS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ToneLevelIFMS.Size = New System.Drawing.Size(56, 20)
        Me.ToneLevelIFMS.StyleController = Me.LayoutControl
        Me.ToneLevelIFMS.TabIndex = 9
        '
        'CodeLevelIFMS
        '
        Me.CodeLevelIFMS.Enabled = False
        Me.CodeLevelIFMS.Location = New System.Drawing.Point(753, 100)
        Me.CodeLevelIFMS.Name = "CodeLevelIFMS"
        Me.CodeLevelIFMS.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CodeLevelIFMS.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CodeLevelIFMS.Properties.Appearance.Options.UseBackColor = True
        Me.CodeLevelIFMS.Properties.Appearance.Options.UseBorderColor = True
        Me.CodeLevelIFMS.Properties.Appearance.Options.UseTextOptions = True
        Me.CodeLevelIFMS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CodeLevelIFMS.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeLevelIFMS.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.CodeLevelIFMS.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.CodeLevelIFMS.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.CodeLevelIFMS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeLevelIFMS.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.CodeLevelIFMS.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.CodeLevelIFMS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CodeLevelIFMS.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.CodeLevelIFMS.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.CodeLevelIFMS.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.CodeLevelIFMS.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CodeLevelIFMS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CodeLevelIFMS.Size = New System.Drawing.Size(56, 20)
        Me.CodeLevelIFMS.StyleController = Me.LayoutControl
        Me.CodeLevelIFMS.TabIndex = 9
        '
        'Mod225
        '
        Me.Mod225.AllowFocus = False
        Me.Mod225.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.Mod225.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Mod225.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.Mod225.Appearance.Options.UseBackColor = True
        Me.Mod225.Appearance.Options.UseBorderColor = True
        Me.Mod225.Appearance.Options.UseFont = True
        Me.Mod225.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.Mod225.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.Mod225.AppearanceDisabled.Options.UseBackColor = True
        Me.Mod225.AppearanceDisabled.Options.UseForeColor = True
        Me.Mod225.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.Mod225.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Mod225.AppearancePressed.Options.UseBackColor = True
        Me.Mod225.AppearancePressed.Options.UseForeColor = True
        Me.Mod225.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mod225.Location = New System.Drawing.Point(628, 103)
        Me.Mod225.MaximumSize = New System.Drawing.Size(30, 16)
        Me.Mod225.MinimumSize = New System.Drawing.Size(30, 16)
        Me.Mod225.Name = "Mod225"
        Me.Mod225.Size = New System.Drawing.Size(30, 16)
        Me.Mod225.StyleController = Me.LayoutControl
        Me.Mod225.TabIndex = 19
        Me.Mod225.Text = "22.5°"
        '
        'Mod45
        '
        Me.Mod45.AllowFocus = False
        Me.Mod45.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.Mod45.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Mod45.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.Mod45.Appearance.Options.UseBackColor = True
        Me.Mod45.Appearance.Options.UseBorderColor = True
        Me.Mod45.Appearance.Options.UseFont = True
        Me.Mod45.AppearanceDisabled.BackColor = System.Drawing.Color.DarkGreen
        Me.Mod45.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.Mod45.AppearanceDisabled.Options.UseBackColor = True
        Me.Mod45.AppearanceDisabled.Options.UseForeColor = True
        Me.Mod45.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.Mod45.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.Mod45.AppearancePressed.Options.UseBackColor = True
        Me.Mod45.AppearancePressed.Options.UseForeColor = True
        Me.Mod45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mod45.Location = New System.Drawing.Point(660, 103)
        Me.Mod45.MaximumSize = New System.Drawing.Size(30, 16)
        Me.Mod45.MinimumSize = New System.Drawing.Size(30, 16)
        Me.Mod45.Name = "Mod45"
        Me.Mod45.Size = New System.Drawing.Size(30, 16)
        Me.Mod45.StyleController = Me.LayoutControl
        Me.Mod45.TabIndex = 19
        Me.Mod45.Text = "45°"
        '
        'Leakage
        '
        Me.Leakage.Location = New System.Drawing.Point(46, 100)
        Me.Leakage.Name = "Leakage"
        Me.Leakage.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Leakage.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Leakage.Properties.Appearance.Options.UseBackColor = True
        Me.Leakage.Properties.Appearance.Options.UseBorderColor = True
        Me.Leakage.Properties.Appearance.Options.UseTextOptions = True
        Me.Leakage.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Leakage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Leakage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.Leakage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Leakage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Leakage.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Leakage.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Leakage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.Leakage.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Leakage.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Leakage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Leakage.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.Leakage.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Leakage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Leakage.Size = New System.Drawing.Size(106, 20)
        Me.Leakage.StyleController = Me.LayoutControl
        Me.Leakage.TabIndex = 10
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
        Me.LayoutControlGroup.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGModulation, Me.LCIButton})
        Me.LayoutControlGroup.Name = "Root"
        Me.LayoutControlGroup.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup.Size = New System.Drawing.Size(814, 125)
        Me.LayoutControlGroup.TextVisible = False
        '
        'LCGModulation
        '
        Me.LCGModulation.CustomizationFormText = "Modulation Technique"
        Me.LCGModulation.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGStdPars, Me.LCGIFMS, Me.LCGAuxPars, Me.LCIModulationType})
        Me.LCGModulation.Location = New System.Drawing.Point(40, 0)
        Me.LCGModulation.Name = "LCGModulation"
        Me.LCGModulation.OptionsItemText.TextToControlDistance = 5
        Me.LCGModulation.Size = New System.Drawing.Size(774, 125)
        Me.LCGModulation.Text = "Modulation Technique"
        '
        'LCGStdPars
        '
        Me.LCGStdPars.GroupBordersVisible = False
        Me.LCGStdPars.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptyBottomRight, Me.LCIDespLoss, Me.EmptyBottomLeft, Me.LCIProcGain, Me.LCITMLoss, Me.LCICarrierSupp, Me.LCILeakage})
        Me.LCGStdPars.Location = New System.Drawing.Point(0, 63)
        Me.LCGStdPars.Name = "LCGStdPars"
        Me.LCGStdPars.OptionsItemText.TextToControlDistance = 5
        Me.LCGStdPars.Size = New System.Drawing.Size(552, 39)
        Me.LCGStdPars.TextVisible = False
        '
        'EmptyBottomRight
        '
        Me.EmptyBottomRight.AllowHotTrack = False
        Me.EmptyBottomRight.Location = New System.Drawing.Point(551, 0)
        Me.EmptyBottomRight.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptyBottomRight.Name = "EmptyBottomRight"
        Me.EmptyBottomRight.Size = New System.Drawing.Size(1, 39)
        Me.EmptyBottomRight.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptyBottomRight.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIDespLoss
        '
        Me.LCIDespLoss.Control = Me.DespLoss
        Me.LCIDespLoss.CustomizationFormText = "Latitude [deg]"
        Me.LCIDespLoss.Location = New System.Drawing.Point(221, 0)
        Me.LCIDespLoss.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCIDespLoss.MinSize = New System.Drawing.Size(110, 39)
        Me.LCIDespLoss.Name = "LCIDespLoss"
        Me.LCIDespLoss.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDespLoss.Size = New System.Drawing.Size(110, 39)
        Me.LCIDespLoss.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDespLoss.Text = "Desp. Loss [dB]"
        Me.LCIDespLoss.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIDespLoss.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDespLoss.TextSize = New System.Drawing.Size(75, 13)
        Me.LCIDespLoss.TextToControlDistance = 2
        '
        'EmptyBottomLeft
        '
        Me.EmptyBottomLeft.AllowHotTrack = False
        Me.EmptyBottomLeft.Location = New System.Drawing.Point(0, 0)
        Me.EmptyBottomLeft.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptyBottomLeft.Name = "EmptyBottomLeft"
        Me.EmptyBottomLeft.Size = New System.Drawing.Size(1, 39)
        Me.EmptyBottomLeft.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptyBottomLeft.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIProcGain
        '
        Me.LCIProcGain.Control = Me.ProcessingGain
        Me.LCIProcGain.CustomizationFormText = "Latitude [deg]"
        Me.LCIProcGain.Location = New System.Drawing.Point(331, 0)
        Me.LCIProcGain.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCIProcGain.MinSize = New System.Drawing.Size(110, 39)
        Me.LCIProcGain.Name = "LCIProcGain"
        Me.LCIProcGain.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIProcGain.Size = New System.Drawing.Size(110, 39)
        Me.LCIProcGain.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIProcGain.Text = "Proc. Gain [dB]"
        Me.LCIProcGain.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIProcGain.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIProcGain.TextSize = New System.Drawing.Size(72, 13)
        Me.LCIProcGain.TextToControlDistance = 2
        '
        'LCITMLoss
        '
        Me.LCITMLoss.Control = Me.TMLoss
        Me.LCITMLoss.CustomizationFormText = "Data Level [dB]"
        Me.LCITMLoss.Location = New System.Drawing.Point(441, 0)
        Me.LCITMLoss.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCITMLoss.MinSize = New System.Drawing.Size(110, 39)
        Me.LCITMLoss.Name = "LCITMLoss"
        Me.LCITMLoss.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITMLoss.Size = New System.Drawing.Size(110, 39)
        Me.LCITMLoss.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCITMLoss.Text = "TM mod. Loss [dB]"
        Me.LCITMLoss.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCITMLoss.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITMLoss.TextSize = New System.Drawing.Size(88, 13)
        Me.LCITMLoss.TextToControlDistance = 2
        '
        'LCICarrierSupp
        '
        Me.LCICarrierSupp.Control = Me.CarrierSupp
        Me.LCICarrierSupp.CustomizationFormText = "Carrier Level [dB]"
        Me.LCICarrierSupp.Location = New System.Drawing.Point(111, 0)
        Me.LCICarrierSupp.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCICarrierSupp.MinSize = New System.Drawing.Size(110, 39)
        Me.LCICarrierSupp.Name = "LCICarrierSupp"
        Me.LCICarrierSupp.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICarrierSupp.Size = New System.Drawing.Size(110, 39)
        Me.LCICarrierSupp.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICarrierSupp.Text = "Carrier Supp. [dB]"
        Me.LCICarrierSupp.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCICarrierSupp.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICarrierSupp.TextSize = New System.Drawing.Size(87, 13)
        Me.LCICarrierSupp.TextToControlDistance = 2
        '
        'LCILeakage
        '
        Me.LCILeakage.Control = Me.Leakage
        Me.LCILeakage.CustomizationFormText = "Carrier Level [dB]"
        Me.LCILeakage.Location = New System.Drawing.Point(1, 0)
        Me.LCILeakage.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCILeakage.MinSize = New System.Drawing.Size(110, 39)
        Me.LCILeakage.Name = "LCILeakage"
        Me.LCILeakage.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILeakage.Size = New System.Drawing.Size(110, 39)
        Me.LCILeakage.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILeakage.Text = "Leakage [dBc]"
        Me.LCILeakage.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCILeakage.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILeakage.TextSize = New System.Drawing.Size(68, 13)
        Me.LCILeakage.TextToControlDistance = 2
        '
        'LCGIFMS
        '
        Me.LCGIFMS.GroupBordersVisible = False
        Me.LCGIFMS.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem2, Me.LayoutControlItem1, Me.LayoutControlItem4, Me.LCIToneLevelIFMS, Me.LCICodeLevelIFMS})
        Me.LCGIFMS.Location = New System.Drawing.Point(552, 63)
        Me.LCGIFMS.Name = "LCGIFMS"
        Me.LCGIFMS.OptionsItemText.TextToControlDistance = 5
        Me.LCGIFMS.Size = New System.Drawing.Size(216, 39)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.Mod45
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(64, 19)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(1, 18)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.Mod225
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(32, 19)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(1, 18)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.Mod0
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 19)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(1, 18)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 5, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(96, 19)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LCIToneLevelIFMS
        '
        Me.LCIToneLevelIFMS.Control = Me.ToneLevelIFMS
        Me.LCIToneLevelIFMS.CustomizationFormText = "Data Level [dB]"
        Me.LCIToneLevelIFMS.Location = New System.Drawing.Point(96, 0)
        Me.LCIToneLevelIFMS.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCIToneLevelIFMS.MinSize = New System.Drawing.Size(60, 39)
        Me.LCIToneLevelIFMS.Name = "LCIToneLevelIFMS"
        Me.LCIToneLevelIFMS.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIToneLevelIFMS.Size = New System.Drawing.Size(60, 39)
        Me.LCIToneLevelIFMS.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIToneLevelIFMS.Text = "Tone [dB]"
        Me.LCIToneLevelIFMS.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIToneLevelIFMS.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIToneLevelIFMS.TextSize = New System.Drawing.Size(47, 13)
        Me.LCIToneLevelIFMS.TextToControlDistance = 2
        '
        'LCICodeLevelIFMS
        '
        Me.LCICodeLevelIFMS.Control = Me.CodeLevelIFMS
        Me.LCICodeLevelIFMS.CustomizationFormText = "Data Level [dB]"
        Me.LCICodeLevelIFMS.Location = New System.Drawing.Point(156, 0)
        Me.LCICodeLevelIFMS.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCICodeLevelIFMS.MinSize = New System.Drawing.Size(60, 39)
        Me.LCICodeLevelIFMS.Name = "LCICodeLevelIFMS"
        Me.LCICodeLevelIFMS.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICodeLevelIFMS.Size = New System.Drawing.Size(60, 39)
        Me.LCICodeLevelIFMS.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICodeLevelIFMS.Text = "Code [dB]"
        Me.LCICodeLevelIFMS.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCICodeLevelIFMS.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICodeLevelIFMS.TextSize = New System.Drawing.Size(48, 13)
        Me.LCICodeLevelIFMS.TextToControlDistance = 2
        '
        'LCGAuxPars
        '
        Me.LCGAuxPars.GroupBordersVisible = False
        Me.LCGAuxPars.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIInfoRate, Me.LCIChipRate, Me.LCISubcarrier, Me.LCIModulationIndex, Me.EmptyTopRight, Me.EmptyTopLeft})
        Me.LCGAuxPars.Location = New System.Drawing.Point(0, 24)
        Me.LCGAuxPars.Name = "LCGAuxPars"
        Me.LCGAuxPars.OptionsItemText.TextToControlDistance = 5
        Me.LCGAuxPars.Size = New System.Drawing.Size(768, 39)
        '
        'LCIInfoRate
        '
        Me.LCIInfoRate.Control = Me.InfoRate
        Me.LCIInfoRate.CustomizationFormText = "Latitude [deg]"
        Me.LCIInfoRate.Location = New System.Drawing.Point(458, 0)
        Me.LCIInfoRate.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCIInfoRate.MinSize = New System.Drawing.Size(110, 39)
        Me.LCIInfoRate.Name = "LCIInfoRate"
        Me.LCIInfoRate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInfoRate.Size = New System.Drawing.Size(110, 39)
        Me.LCIInfoRate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIInfoRate.Text = "Info Rate [ksym/s]"
        Me.LCIInfoRate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIInfoRate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIInfoRate.TextSize = New System.Drawing.Size(90, 13)
        Me.LCIInfoRate.TextToControlDistance = 2
        '
        'LCIChipRate
        '
        Me.LCIChipRate.Control = Me.ChipRate
        Me.LCIChipRate.CustomizationFormText = "Latitude [deg]"
        Me.LCIChipRate.Location = New System.Drawing.Point(348, 0)
        Me.LCIChipRate.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCIChipRate.MinSize = New System.Drawing.Size(110, 39)
        Me.LCIChipRate.Name = "LCIChipRate"
        Me.LCIChipRate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIChipRate.Size = New System.Drawing.Size(110, 39)
        Me.LCIChipRate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIChipRate.Text = "Chip Rate [Mch/s]"
        Me.LCIChipRate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIChipRate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIChipRate.TextSize = New System.Drawing.Size(86, 13)
        Me.LCIChipRate.TextToControlDistance = 2
        '
        'LCISubcarrier
        '
        Me.LCISubcarrier.Control = Me.Subcarrier
        Me.LCISubcarrier.Location = New System.Drawing.Point(238, 0)
        Me.LCISubcarrier.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCISubcarrier.MinSize = New System.Drawing.Size(110, 39)
        Me.LCISubcarrier.Name = "LCISubcarrier"
        Me.LCISubcarrier.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISubcarrier.Size = New System.Drawing.Size(110, 39)
        Me.LCISubcarrier.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISubcarrier.Text = "Subcarrier Freq. [kHz]"
        Me.LCISubcarrier.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCISubcarrier.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCISubcarrier.TextSize = New System.Drawing.Size(106, 13)
        Me.LCISubcarrier.TextToControlDistance = 2
        '
        'LCIModulationIndex
        '
        Me.LCIModulationIndex.Control = Me.ModulationIndex
        Me.LCIModulationIndex.CustomizationFormText = "Latitude [deg]"
        Me.LCIModulationIndex.Location = New System.Drawing.Point(128, 0)
        Me.LCIModulationIndex.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCIModulationIndex.MinSize = New System.Drawing.Size(110, 39)
        Me.LCIModulationIndex.Name = "LCIModulationIndex"
        Me.LCIModulationIndex.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIModulationIndex.Size = New System.Drawing.Size(110, 39)
        Me.LCIModulationIndex.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIModulationIndex.Text = "Mod. Index [rad-pk]"
        Me.LCIModulationIndex.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIModulationIndex.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIModulationIndex.TextSize = New System.Drawing.Size(97, 13)
        Me.LCIModulationIndex.TextToControlDistance = 2
        '
        'EmptyTopRight
        '
        Me.EmptyTopRight.AllowHotTrack = False
        Me.EmptyTopRight.Location = New System.Drawing.Point(568, 0)
        Me.EmptyTopRight.MinSize = New System.Drawing.Size(1, 1)
        Me.EmptyTopRight.Name = "EmptyTopRight"
        Me.EmptyTopRight.Size = New System.Drawing.Size(200, 39)
        Me.EmptyTopRight.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptyTopRight.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptyTopLeft
        '
        Me.EmptyTopLeft.AllowHotTrack = False
        Me.EmptyTopLeft.Location = New System.Drawing.Point(0, 0)
        Me.EmptyTopLeft.MinSize = New System.Drawing.Size(1, 39)
        Me.EmptyTopLeft.Name = "EmptyTopLeft"
        Me.EmptyTopLeft.Size = New System.Drawing.Size(128, 39)
        Me.EmptyTopLeft.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptyTopLeft.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIModulationType
        '
        Me.LCIModulationType.Control = Me.ModulationType
        Me.LCIModulationType.CustomizationFormText = "LCIModulationType"
        Me.LCIModulationType.Location = New System.Drawing.Point(0, 0)
        Me.LCIModulationType.Name = "LCIModulationType"
        Me.LCIModulationType.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 0)
        Me.LCIModulationType.Size = New System.Drawing.Size(768, 24)
        Me.LCIModulationType.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIModulationType.TextVisible = False
        '
        'LCIButton
        '
        Me.LCIButton.Control = Me.IficButton
        Me.LCIButton.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIButton.ImageOptions.ImageToTextDistance = 10
        Me.LCIButton.Location = New System.Drawing.Point(0, 0)
        Me.LCIButton.MaxSize = New System.Drawing.Size(40, 0)
        Me.LCIButton.MinSize = New System.Drawing.Size(40, 110)
        Me.LCIButton.Name = "LCIButton"
        Me.LCIButton.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 2, 2)
        Me.LCIButton.Size = New System.Drawing.Size(40, 125)
        Me.LCIButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButton.TextVisible = False
        '
        'ModulationSubForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 127)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimumSize = New System.Drawing.Size(0, 120)
        Me.Name = "ModulationSubForm2"
        Me.Text = "ModulationSubForm2"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.ModulationType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarrierSupp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TMLoss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModulationIndex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Subcarrier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChipRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DespLoss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcessingGain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToneLevelIFMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeLevelIFMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Leakage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGModulation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGStdPars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptyBottomRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDespLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptyBottomLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIProcGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITMLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICarrierSupp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILeakage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGIFMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIToneLevelIFMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICodeLevelIFMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGAuxPars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInfoRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChipRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISubcarrier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIModulationIndex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptyTopRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptyTopLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIModulationType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ModulationType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCGModulation As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIModulationType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IficButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIButton As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CarrierSupp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TMLoss As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCICarrierSupp As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITMLoss As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ModulationIndex As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Subcarrier As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChipRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents InfoRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DespLoss As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ProcessingGain As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGAuxPars As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIProcGain As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDespLoss As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIInfoRate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIChipRate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISubcarrier As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIModulationIndex As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGStdPars As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptyTopLeft As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptyTopRight As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptyBottomLeft As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptyBottomRight As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ToneLevelIFMS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIToneLevelIFMS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Mod0 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CodeLevelIFMS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCICodeLevelIFMS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Mod225 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mod45 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGIFMS As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Leakage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCILeakage As DevExpress.XtraLayout.LayoutControlItem
End Class
