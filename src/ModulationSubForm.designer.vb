<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ModulationSubForm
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
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim AppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim AppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim AppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim AppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.ModulationType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TMLoss = New DevExpress.XtraEditors.TextEdit()
        Me.CarrierSupp = New DevExpress.XtraEditors.TextEdit()
        Me.ModulationIndex = New DevExpress.XtraEditors.TextEdit()
        Me.Subcarrier = New DevExpress.XtraEditors.TextEdit()
        Me.ChipRate = New DevExpress.XtraEditors.TextEdit()
        Me.DespLoss = New DevExpress.XtraEditors.TextEdit()
        Me.ProcessingGain = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroupMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGModulation = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIModulationType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptyTopRight = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIChipRate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISubcarrier = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIModulationIndex = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptyTopLeft = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptyBottomLeft = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCICarrierSupp = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITMLoss = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDespLoss = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIProcGain = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptyBottomRight = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.ModulationType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TMLoss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarrierSupp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModulationIndex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Subcarrier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChipRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DespLoss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcessingGain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGModulation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIModulationType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptyTopRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChipRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISubcarrier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIModulationIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptyTopLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptyBottomLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICarrierSupp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITMLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDespLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIProcGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptyBottomRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.ModulationType)
        Me.LayoutControl.Controls.Add(Me.TMLoss)
        Me.LayoutControl.Controls.Add(Me.CarrierSupp)
        Me.LayoutControl.Controls.Add(Me.ModulationIndex)
        Me.LayoutControl.Controls.Add(Me.Subcarrier)
        Me.LayoutControl.Controls.Add(Me.ChipRate)
        Me.LayoutControl.Controls.Add(Me.DespLoss)
        Me.LayoutControl.Controls.Add(Me.ProcessingGain)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(363, 191, 450, 400)
        Me.LayoutControl.Root = Me.LayoutControlGroupMain
        Me.LayoutControl.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'ModulationType
        '
        Me.ModulationType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ModulationType.EditValue = "Choose Modulation Scheme"
        Me.ModulationType.Location = New System.Drawing.Point(5, 20)
        Me.ModulationType.MaximumSize = New System.Drawing.Size(0, 24)
        Me.ModulationType.MinimumSize = New System.Drawing.Size(0, 24)
        Me.ModulationType.Name = "ModulationType"
        Me.ModulationType.Properties.AllowFocused = False
        Me.ModulationType.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ModulationType.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ModulationType.Properties.Appearance.Options.UseBackColor = True
        Me.ModulationType.Properties.Appearance.Options.UseBorderColor = True
        Me.ModulationType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        AppearanceObject1.BackColor = System.Drawing.Color.White
        AppearanceObject1.BorderColor = System.Drawing.Color.Transparent
        AppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        AppearanceObject1.Options.UseBackColor = True
        AppearanceObject1.Options.UseBorderColor = True
        AppearanceObject1.Options.UseForeColor = True
        AppearanceObject2.BorderColor = System.Drawing.Color.Transparent
        AppearanceObject2.Options.UseBorderColor = True
        Me.ModulationType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), AppearanceObject1, AppearanceObject2, AppearanceObject3, AppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ModulationType.Properties.Items.AddRange(New Object() {"Carrier Only", "BPSK", "QPSK", "8PSK", "16PSK", "Sinewave Subcarrier", "Squarewave Subcarrier", "BI-PHASE", "Spread Spectrum", "Ranging Signal"})
        Me.ModulationType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ModulationType.Size = New System.Drawing.Size(480, 24)
        Me.ModulationType.StyleController = Me.LayoutControl
        Me.ModulationType.TabIndex = 16
        '
        'TMLoss
        '
        Me.TMLoss.Enabled = False
        Me.TMLoss.Location = New System.Drawing.Point(126, 102)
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
        Me.TMLoss.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TMLoss.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.TMLoss.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TMLoss.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TMLoss.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TMLoss.Size = New System.Drawing.Size(116, 20)
        Me.TMLoss.StyleController = Me.LayoutControl
        Me.TMLoss.TabIndex = 9
        '
        'CarrierSupp
        '
        Me.CarrierSupp.Enabled = False
        Me.CarrierSupp.Location = New System.Drawing.Point(6, 102)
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
        Me.CarrierSupp.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CarrierSupp.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.CarrierSupp.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.CarrierSupp.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CarrierSupp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CarrierSupp.Size = New System.Drawing.Size(116, 20)
        Me.CarrierSupp.StyleController = Me.LayoutControl
        Me.CarrierSupp.TabIndex = 10
        '
        'ModulationIndex
        '
        Me.ModulationIndex.Location = New System.Drawing.Point(6, 63)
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
        Me.ModulationIndex.Size = New System.Drawing.Size(116, 20)
        Me.ModulationIndex.StyleController = Me.LayoutControl
        Me.ModulationIndex.TabIndex = 17
        '
        'Subcarrier
        '
        Me.Subcarrier.Location = New System.Drawing.Point(126, 63)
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
        Me.Subcarrier.Size = New System.Drawing.Size(116, 20)
        Me.Subcarrier.StyleController = Me.LayoutControl
        Me.Subcarrier.TabIndex = 17
        '
        'ChipRate
        '
        Me.ChipRate.Location = New System.Drawing.Point(246, 63)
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
        Me.ChipRate.Size = New System.Drawing.Size(116, 20)
        Me.ChipRate.StyleController = Me.LayoutControl
        Me.ChipRate.TabIndex = 17
        '
        'DespLoss
        '
        Me.DespLoss.Location = New System.Drawing.Point(246, 102)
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
        Me.DespLoss.Size = New System.Drawing.Size(116, 20)
        Me.DespLoss.StyleController = Me.LayoutControl
        Me.DespLoss.TabIndex = 17
        '
        'ProcessingGain
        '
        Me.ProcessingGain.Enabled = False
        Me.ProcessingGain.Location = New System.Drawing.Point(366, 102)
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
        Me.ProcessingGain.Size = New System.Drawing.Size(116, 20)
        Me.ProcessingGain.StyleController = Me.LayoutControl
        Me.ProcessingGain.TabIndex = 17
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
        Me.LayoutControlGroupMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGModulation})
        Me.LayoutControlGroupMain.Name = "Root"
        Me.LayoutControlGroupMain.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroupMain.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControlGroupMain.TextVisible = False
        '
        'LCGModulation
        '
        Me.LCGModulation.CustomizationFormText = "Modulation Technique"
        Me.LCGModulation.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIModulationType, Me.LayoutControlGroup1, Me.LayoutControlGroup2})
        Me.LCGModulation.Location = New System.Drawing.Point(0, 0)
        Me.LCGModulation.Name = "LCGModulation"
        Me.LCGModulation.OptionsItemText.TextToControlDistance = 5
        Me.LCGModulation.Size = New System.Drawing.Size(490, 127)
        Me.LCGModulation.Text = "Modulation Technique"
        '
        'LCIModulationType
        '
        Me.LCIModulationType.Control = Me.ModulationType
        Me.LCIModulationType.CustomizationFormText = "LCIModulationType"
        Me.LCIModulationType.Location = New System.Drawing.Point(0, 0)
        Me.LCIModulationType.Name = "LCIModulationType"
        Me.LCIModulationType.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCIModulationType.Size = New System.Drawing.Size(484, 26)
        Me.LCIModulationType.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIModulationType.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptyTopRight, Me.LCIChipRate, Me.LCISubcarrier, Me.LCIModulationIndex, Me.EmptyTopLeft})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(484, 39)
        '
        'EmptyTopRight
        '
        Me.EmptyTopRight.AllowHotTrack = False
        Me.EmptyTopRight.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptyTopRight.Location = New System.Drawing.Point(361, 0)
        Me.EmptyTopRight.MinSize = New System.Drawing.Size(1, 29)
        Me.EmptyTopRight.Name = "EmptyTopRight"
        Me.EmptyTopRight.Size = New System.Drawing.Size(123, 39)
        Me.EmptyTopRight.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptyTopRight.Text = "EmptySpaceItem1"
        Me.EmptyTopRight.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIChipRate
        '
        Me.LCIChipRate.Control = Me.ChipRate
        Me.LCIChipRate.Location = New System.Drawing.Point(241, 0)
        Me.LCIChipRate.MaxSize = New System.Drawing.Size(120, 39)
        Me.LCIChipRate.MinSize = New System.Drawing.Size(120, 39)
        Me.LCIChipRate.Name = "LCIChipRate"
        Me.LCIChipRate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIChipRate.Size = New System.Drawing.Size(120, 39)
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
        Me.LCISubcarrier.Location = New System.Drawing.Point(121, 0)
        Me.LCISubcarrier.MaxSize = New System.Drawing.Size(120, 39)
        Me.LCISubcarrier.MinSize = New System.Drawing.Size(120, 39)
        Me.LCISubcarrier.Name = "LCISubcarrier"
        Me.LCISubcarrier.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISubcarrier.Size = New System.Drawing.Size(120, 39)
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
        Me.LCIModulationIndex.Location = New System.Drawing.Point(1, 0)
        Me.LCIModulationIndex.MaxSize = New System.Drawing.Size(120, 39)
        Me.LCIModulationIndex.MinSize = New System.Drawing.Size(120, 39)
        Me.LCIModulationIndex.Name = "LCIModulationIndex"
        Me.LCIModulationIndex.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIModulationIndex.Size = New System.Drawing.Size(120, 39)
        Me.LCIModulationIndex.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIModulationIndex.Text = "Mod. Index [rad-pk]"
        Me.LCIModulationIndex.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIModulationIndex.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIModulationIndex.TextSize = New System.Drawing.Size(97, 13)
        Me.LCIModulationIndex.TextToControlDistance = 2
        '
        'EmptyTopLeft
        '
        Me.EmptyTopLeft.AllowHotTrack = False
        Me.EmptyTopLeft.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptyTopLeft.Location = New System.Drawing.Point(0, 0)
        Me.EmptyTopLeft.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptyTopLeft.Name = "EmptyTopLeft"
        Me.EmptyTopLeft.Size = New System.Drawing.Size(1, 39)
        Me.EmptyTopLeft.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptyTopLeft.Text = "EmptySpaceItem1"
        Me.EmptyTopLeft.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptyBottomLeft, Me.LCICarrierSupp, Me.LCITMLoss, Me.LCIDespLoss, Me.LCIProcGain, Me.EmptyBottomRight})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 65)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(484, 39)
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
        'LCICarrierSupp
        '
        Me.LCICarrierSupp.Control = Me.CarrierSupp
        Me.LCICarrierSupp.CustomizationFormText = "Carrier Level [dB]"
        Me.LCICarrierSupp.Location = New System.Drawing.Point(1, 0)
        Me.LCICarrierSupp.MaxSize = New System.Drawing.Size(120, 39)
        Me.LCICarrierSupp.MinSize = New System.Drawing.Size(120, 39)
        Me.LCICarrierSupp.Name = "LCICarrierSupp"
        Me.LCICarrierSupp.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICarrierSupp.Size = New System.Drawing.Size(120, 39)
        Me.LCICarrierSupp.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICarrierSupp.Text = "Carrier Supp. [dB]"
        Me.LCICarrierSupp.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCICarrierSupp.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICarrierSupp.TextSize = New System.Drawing.Size(87, 13)
        Me.LCICarrierSupp.TextToControlDistance = 2
        '
        'LCITMLoss
        '
        Me.LCITMLoss.Control = Me.TMLoss
        Me.LCITMLoss.CustomizationFormText = "Data Level [dB]"
        Me.LCITMLoss.Location = New System.Drawing.Point(121, 0)
        Me.LCITMLoss.MaxSize = New System.Drawing.Size(120, 39)
        Me.LCITMLoss.MinSize = New System.Drawing.Size(120, 39)
        Me.LCITMLoss.Name = "LCITMLoss"
        Me.LCITMLoss.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITMLoss.Size = New System.Drawing.Size(120, 39)
        Me.LCITMLoss.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCITMLoss.Text = "TM Mod. Loss [dB]"
        Me.LCITMLoss.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCITMLoss.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITMLoss.TextSize = New System.Drawing.Size(88, 13)
        Me.LCITMLoss.TextToControlDistance = 2
        '
        'LCIDespLoss
        '
        Me.LCIDespLoss.Control = Me.DespLoss
        Me.LCIDespLoss.CustomizationFormText = "Latitude [deg]"
        Me.LCIDespLoss.Location = New System.Drawing.Point(241, 0)
        Me.LCIDespLoss.MaxSize = New System.Drawing.Size(120, 39)
        Me.LCIDespLoss.MinSize = New System.Drawing.Size(120, 39)
        Me.LCIDespLoss.Name = "LCIDespLoss"
        Me.LCIDespLoss.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDespLoss.Size = New System.Drawing.Size(120, 39)
        Me.LCIDespLoss.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDespLoss.Text = "Desp. Loss [dB]"
        Me.LCIDespLoss.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIDespLoss.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDespLoss.TextSize = New System.Drawing.Size(75, 13)
        Me.LCIDespLoss.TextToControlDistance = 2
        '
        'LCIProcGain
        '
        Me.LCIProcGain.Control = Me.ProcessingGain
        Me.LCIProcGain.CustomizationFormText = "Latitude [deg]"
        Me.LCIProcGain.Location = New System.Drawing.Point(361, 0)
        Me.LCIProcGain.MaxSize = New System.Drawing.Size(120, 39)
        Me.LCIProcGain.MinSize = New System.Drawing.Size(120, 39)
        Me.LCIProcGain.Name = "LCIProcGain"
        Me.LCIProcGain.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIProcGain.Size = New System.Drawing.Size(120, 39)
        Me.LCIProcGain.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIProcGain.Text = "Proc. Gain [dB]"
        Me.LCIProcGain.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIProcGain.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIProcGain.TextSize = New System.Drawing.Size(72, 13)
        Me.LCIProcGain.TextToControlDistance = 2
        '
        'EmptyBottomRight
        '
        Me.EmptyBottomRight.AllowHotTrack = False
        Me.EmptyBottomRight.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptyBottomRight.Location = New System.Drawing.Point(481, 0)
        Me.EmptyBottomRight.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptyBottomRight.Name = "EmptyBottomRight"
        Me.EmptyBottomRight.Size = New System.Drawing.Size(3, 39)
        Me.EmptyBottomRight.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptyBottomRight.Text = "EmptySpaceItem1"
        Me.EmptyBottomRight.TextSize = New System.Drawing.Size(0, 0)
        '
        'ModulationSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 127)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ModulationSubForm"
        Me.Text = "ModulationSubForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.ModulationType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TMLoss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarrierSupp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModulationIndex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Subcarrier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChipRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DespLoss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcessingGain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGModulation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIModulationType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptyTopRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChipRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISubcarrier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIModulationIndex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptyTopLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptyBottomLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICarrierSupp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITMLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDespLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIProcGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptyBottomRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroupMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ModulationType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCGModulation As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIModulationType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TMLoss As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CarrierSupp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCITMLoss As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICarrierSupp As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ModulationIndex As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIModulationIndex As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Subcarrier As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCISubcarrier As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ChipRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIChipRate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DespLoss As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ProcessingGain As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIDespLoss As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIProcGain As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptyBottomLeft As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptyBottomRight As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptyTopLeft As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptyTopRight As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
End Class
