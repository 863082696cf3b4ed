Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LinkSetupMgmForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LinkSetupMgmForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.SetupFile = New DevExpress.XtraEditors.LabelControl()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.PC1_RX = New DevExpress.XtraEditors.PanelControl()
        Me.PC2_RX = New DevExpress.XtraEditors.PanelControl()
        Me.PC3_RX = New DevExpress.XtraEditors.PanelControl()
        Me.PC4_RX = New DevExpress.XtraEditors.PanelControl()
        Me.PC1_TX = New DevExpress.XtraEditors.PanelControl()
        Me.PC3_TX = New DevExpress.XtraEditors.PanelControl()
        Me.PC4_TX = New DevExpress.XtraEditors.PanelControl()
        Me.PC2_TX = New DevExpress.XtraEditors.PanelControl()
        Me.TransmitterTypeCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ReceiverTypeCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LoadButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LoadSetfileVictim = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LoadSetfileInterferer = New DevExpress.XtraEditors.SimpleButton()
        Me.TimeFrameBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.InterfererOnlyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.FullLinkBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGParameters = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCI_PC4_RX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_PC3_RX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_PC2_RX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_PC1_RX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_PC3_TX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_PC2_TX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_PC1_TX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_PC4_TX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PC1_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC2_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC3_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC4_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC1_TX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC3_TX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC4_TX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC2_TX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransmitterTypeCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiverTypeCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGParameters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_PC4_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_PC3_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_PC2_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_PC1_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_PC3_TX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_PC2_TX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_PC1_TX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_PC4_TX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.SetupFile)
        Me.LayoutControl1.Controls.Add(Me.CloseButton)
        Me.LayoutControl1.Controls.Add(Me.PC1_RX)
        Me.LayoutControl1.Controls.Add(Me.PC2_RX)
        Me.LayoutControl1.Controls.Add(Me.PC3_RX)
        Me.LayoutControl1.Controls.Add(Me.PC4_RX)
        Me.LayoutControl1.Controls.Add(Me.PC1_TX)
        Me.LayoutControl1.Controls.Add(Me.PC3_TX)
        Me.LayoutControl1.Controls.Add(Me.PC4_TX)
        Me.LayoutControl1.Controls.Add(Me.PC2_TX)
        Me.LayoutControl1.Controls.Add(Me.TransmitterTypeCombo)
        Me.LayoutControl1.Controls.Add(Me.ReceiverTypeCombo)
        Me.LayoutControl1.Controls.Add(Me.LoadButton)
        Me.LayoutControl1.Controls.Add(Me.LoadSetfileVictim)
        Me.LayoutControl1.Controls.Add(Me.SaveButton)
        Me.LayoutControl1.Controls.Add(Me.LoadSetfileInterferer)
        Me.LayoutControl1.Controls.Add(Me.TimeFrameBtn)
        Me.LayoutControl1.Controls.Add(Me.InterfererOnlyBtn)
        Me.LayoutControl1.Controls.Add(Me.FullLinkBtn)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(990, 659)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'SetupFile
        '
        Me.SetupFile.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SetupFile.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SetupFile.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.SetupFile.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.SetupFile.Appearance.Options.UseBackColor = True
        Me.SetupFile.Appearance.Options.UseBorderColor = True
        Me.SetupFile.Appearance.Options.UseFont = True
        Me.SetupFile.Appearance.Options.UseForeColor = True
        Me.SetupFile.Appearance.Options.UseTextOptions = True
        Me.SetupFile.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SetupFile.Location = New System.Drawing.Point(584, 621)
        Me.SetupFile.MaximumSize = New System.Drawing.Size(300, 24)
        Me.SetupFile.MinimumSize = New System.Drawing.Size(300, 36)
        Me.SetupFile.Name = "SetupFile"
        Me.SetupFile.Size = New System.Drawing.Size(300, 36)
        Me.SetupFile.StyleController = Me.LayoutControl1
        Me.SetupFile.TabIndex = 49
        Me.SetupFile.Text = "-"
        '
        'CloseButton
        '
        Me.CloseButton.AllowFocus = False
        Me.CloseButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CloseButton.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.CloseButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CloseButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CloseButton.Appearance.Options.UseBackColor = True
        Me.CloseButton.Appearance.Options.UseBorderColor = True
        Me.CloseButton.Appearance.Options.UseFont = True
        Me.CloseButton.Appearance.Options.UseForeColor = True
        Me.CloseButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloseButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloseButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CloseButton.AppearanceHovered.Options.UseBackColor = True
        Me.CloseButton.AppearanceHovered.Options.UseBorderColor = True
        Me.CloseButton.AppearanceHovered.Options.UseForeColor = True
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CloseButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.Near
        Me.CloseButton.Location = New System.Drawing.Point(888, 621)
        Me.CloseButton.MaximumSize = New System.Drawing.Size(80, 36)
        Me.CloseButton.MinimumSize = New System.Drawing.Size(100, 36)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(100, 36)
        Me.CloseButton.StyleController = Me.LayoutControl1
        Me.CloseButton.TabIndex = 8
        Me.CloseButton.Text = "CLOSE"
        '
        'PC1_RX
        '
        Me.PC1_RX.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC1_RX.Location = New System.Drawing.Point(3, 69)
        Me.PC1_RX.MaximumSize = New System.Drawing.Size(490, 190)
        Me.PC1_RX.MinimumSize = New System.Drawing.Size(490, 190)
        Me.PC1_RX.Name = "PC1_RX"
        Me.PC1_RX.Size = New System.Drawing.Size(490, 190)
        Me.PC1_RX.TabIndex = 4
        '
        'PC2_RX
        '
        Me.PC2_RX.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC2_RX.Location = New System.Drawing.Point(3, 259)
        Me.PC2_RX.MaximumSize = New System.Drawing.Size(490, 90)
        Me.PC2_RX.MinimumSize = New System.Drawing.Size(490, 90)
        Me.PC2_RX.Name = "PC2_RX"
        Me.PC2_RX.Size = New System.Drawing.Size(490, 90)
        Me.PC2_RX.TabIndex = 4
        '
        'PC3_RX
        '
        Me.PC3_RX.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC3_RX.Location = New System.Drawing.Point(3, 362)
        Me.PC3_RX.MaximumSize = New System.Drawing.Size(490, 127)
        Me.PC3_RX.MinimumSize = New System.Drawing.Size(490, 127)
        Me.PC3_RX.Name = "PC3_RX"
        Me.PC3_RX.Size = New System.Drawing.Size(490, 127)
        Me.PC3_RX.TabIndex = 4
        '
        'PC4_RX
        '
        Me.PC4_RX.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC4_RX.Location = New System.Drawing.Point(3, 489)
        Me.PC4_RX.MaximumSize = New System.Drawing.Size(490, 127)
        Me.PC4_RX.MinimumSize = New System.Drawing.Size(490, 127)
        Me.PC4_RX.Name = "PC4_RX"
        Me.PC4_RX.Size = New System.Drawing.Size(490, 127)
        Me.PC4_RX.TabIndex = 4
        '
        'PC1_TX
        '
        Me.PC1_TX.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC1_TX.Location = New System.Drawing.Point(497, 69)
        Me.PC1_TX.MaximumSize = New System.Drawing.Size(490, 190)
        Me.PC1_TX.MinimumSize = New System.Drawing.Size(490, 190)
        Me.PC1_TX.Name = "PC1_TX"
        Me.PC1_TX.Size = New System.Drawing.Size(490, 190)
        Me.PC1_TX.TabIndex = 4
        '
        'PC3_TX
        '
        Me.PC3_TX.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC3_TX.Location = New System.Drawing.Point(497, 362)
        Me.PC3_TX.MaximumSize = New System.Drawing.Size(490, 127)
        Me.PC3_TX.MinimumSize = New System.Drawing.Size(490, 127)
        Me.PC3_TX.Name = "PC3_TX"
        Me.PC3_TX.Size = New System.Drawing.Size(490, 127)
        Me.PC3_TX.TabIndex = 4
        '
        'PC4_TX
        '
        Me.PC4_TX.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC4_TX.Location = New System.Drawing.Point(497, 489)
        Me.PC4_TX.MaximumSize = New System.Drawing.Size(490, 127)
        Me.PC4_TX.MinimumSize = New System.Drawing.Size(490, 127)
        Me.PC4_TX.Name = "PC4_TX"
        Me.PC4_TX.Size = New System.Drawing.Size(490, 127)
        Me.PC4_TX.TabIndex = 4
        '
        'PC2_TX
        '
        Me.PC2_TX.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC2_TX.Location = New System.Drawing.Point(497, 259)
        Me.PC2_TX.MaximumSize = New System.Drawing.Size(490, 103)
        Me.PC2_TX.MinimumSize = New System.Drawing.Size(490, 103)
        Me.PC2_TX.Name = "PC2_TX"
        Me.PC2_TX.Size = New System.Drawing.Size(490, 103)
        Me.PC2_TX.TabIndex = 4
        '
        'TransmitterTypeCombo
        '
        Me.TransmitterTypeCombo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TransmitterTypeCombo.Location = New System.Drawing.Point(499, 43)
        Me.TransmitterTypeCombo.MaximumSize = New System.Drawing.Size(385, 26)
        Me.TransmitterTypeCombo.MinimumSize = New System.Drawing.Size(486, 26)
        Me.TransmitterTypeCombo.Name = "TransmitterTypeCombo"
        Me.TransmitterTypeCombo.Properties.AllowFocused = False
        Me.TransmitterTypeCombo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TransmitterTypeCombo.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TransmitterTypeCombo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TransmitterTypeCombo.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.TransmitterTypeCombo.Properties.Appearance.Options.UseBackColor = True
        Me.TransmitterTypeCombo.Properties.Appearance.Options.UseBorderColor = True
        Me.TransmitterTypeCombo.Properties.Appearance.Options.UseFont = True
        Me.TransmitterTypeCombo.Properties.Appearance.Options.UseForeColor = True
        Me.TransmitterTypeCombo.Properties.Appearance.Options.UseTextOptions = True
        Me.TransmitterTypeCombo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TransmitterTypeCombo.Properties.AppearanceDropDown.BorderColor = System.Drawing.Color.SlateGray
        Me.TransmitterTypeCombo.Properties.AppearanceDropDown.Options.UseBorderColor = True
        Me.TransmitterTypeCombo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.TransmitterTypeCombo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TransmitterTypeCombo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        SerializableAppearanceObject2.BackColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject2.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject2.ForeColor = System.Drawing.Color.White
        SerializableAppearanceObject2.Options.UseBackColor = True
        SerializableAppearanceObject2.Options.UseBorderColor = True
        SerializableAppearanceObject2.Options.UseForeColor = True
        SerializableAppearanceObject3.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject3.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject3.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject3.Options.UseBackColor = True
        SerializableAppearanceObject3.Options.UseBorderColor = True
        SerializableAppearanceObject3.Options.UseForeColor = True
        Me.TransmitterTypeCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.TransmitterTypeCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TransmitterTypeCombo.Size = New System.Drawing.Size(486, 26)
        Me.TransmitterTypeCombo.StyleController = Me.LayoutControl1
        Me.TransmitterTypeCombo.TabIndex = 5
        '
        'ReceiverTypeCombo
        '
        Me.ReceiverTypeCombo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReceiverTypeCombo.Location = New System.Drawing.Point(5, 43)
        Me.ReceiverTypeCombo.MaximumSize = New System.Drawing.Size(384, 26)
        Me.ReceiverTypeCombo.MinimumSize = New System.Drawing.Size(486, 26)
        Me.ReceiverTypeCombo.Name = "ReceiverTypeCombo"
        Me.ReceiverTypeCombo.Properties.AllowFocused = False
        Me.ReceiverTypeCombo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ReceiverTypeCombo.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ReceiverTypeCombo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.ReceiverTypeCombo.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ReceiverTypeCombo.Properties.Appearance.Options.UseBackColor = True
        Me.ReceiverTypeCombo.Properties.Appearance.Options.UseBorderColor = True
        Me.ReceiverTypeCombo.Properties.Appearance.Options.UseFont = True
        Me.ReceiverTypeCombo.Properties.Appearance.Options.UseForeColor = True
        Me.ReceiverTypeCombo.Properties.Appearance.Options.UseTextOptions = True
        Me.ReceiverTypeCombo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ReceiverTypeCombo.Properties.AppearanceDropDown.BorderColor = System.Drawing.Color.SlateGray
        Me.ReceiverTypeCombo.Properties.AppearanceDropDown.Options.UseBorderColor = True
        Me.ReceiverTypeCombo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.ReceiverTypeCombo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ReceiverTypeCombo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject5.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject5.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.Options.UseBackColor = True
        SerializableAppearanceObject5.Options.UseBorderColor = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        SerializableAppearanceObject6.BackColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject6.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject6.ForeColor = System.Drawing.Color.White
        SerializableAppearanceObject6.Options.UseBackColor = True
        SerializableAppearanceObject6.Options.UseBorderColor = True
        SerializableAppearanceObject6.Options.UseForeColor = True
        SerializableAppearanceObject7.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject7.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject7.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject7.Options.UseBackColor = True
        SerializableAppearanceObject7.Options.UseBorderColor = True
        SerializableAppearanceObject7.Options.UseForeColor = True
        Me.ReceiverTypeCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.ReceiverTypeCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ReceiverTypeCombo.Size = New System.Drawing.Size(486, 26)
        Me.ReceiverTypeCombo.StyleController = Me.LayoutControl1
        Me.ReceiverTypeCombo.TabIndex = 5
        '
        'LoadButton
        '
        Me.LoadButton.AllowFocus = False
        Me.LoadButton.Appearance.BackColor = System.Drawing.Color.White
        Me.LoadButton.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LoadButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LoadButton.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LoadButton.Appearance.Options.UseBackColor = True
        Me.LoadButton.Appearance.Options.UseBorderColor = True
        Me.LoadButton.Appearance.Options.UseFont = True
        Me.LoadButton.Appearance.Options.UseForeColor = True
        Me.LoadButton.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.LoadButton.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.LoadButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.LoadButton.AppearanceHovered.Options.UseBackColor = True
        Me.LoadButton.AppearanceHovered.Options.UseBorderColor = True
        Me.LoadButton.AppearanceHovered.Options.UseForeColor = True
        Me.LoadButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LoadButton.ImageOptions.Image = CType(resources.GetObject("LoadButton.ImageOptions.Image"), System.Drawing.Image)
        Me.LoadButton.ImageOptions.ImageUri.Uri = "Open;GrayScaled"
        Me.LoadButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.Far
        Me.LoadButton.Location = New System.Drawing.Point(300, 621)
        Me.LoadButton.MaximumSize = New System.Drawing.Size(40, 36)
        Me.LoadButton.MinimumSize = New System.Drawing.Size(138, 36)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(138, 36)
        Me.LoadButton.StyleController = Me.LayoutControl1
        Me.LoadButton.TabIndex = 7
        Me.LoadButton.Text = "LOAD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LINK SETUP FILE"
        '
        'LoadSetfileVictim
        '
        Me.LoadSetfileVictim.AllowFocus = False
        Me.LoadSetfileVictim.Appearance.BackColor = System.Drawing.Color.White
        Me.LoadSetfileVictim.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LoadSetfileVictim.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LoadSetfileVictim.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LoadSetfileVictim.Appearance.Options.UseBackColor = True
        Me.LoadSetfileVictim.Appearance.Options.UseBorderColor = True
        Me.LoadSetfileVictim.Appearance.Options.UseFont = True
        Me.LoadSetfileVictim.Appearance.Options.UseForeColor = True
        Me.LoadSetfileVictim.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.LoadSetfileVictim.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.LoadSetfileVictim.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.LoadSetfileVictim.AppearanceHovered.Options.UseBackColor = True
        Me.LoadSetfileVictim.AppearanceHovered.Options.UseBorderColor = True
        Me.LoadSetfileVictim.AppearanceHovered.Options.UseForeColor = True
        Me.LoadSetfileVictim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSetfileVictim.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LoadSetfileVictim.ImageOptions.Image = CType(resources.GetObject("LoadSetfileVictim.ImageOptions.Image"), System.Drawing.Image)
        Me.LoadSetfileVictim.ImageOptions.ImageUri.Uri = "Cancel;GrayScaled"
        Me.LoadSetfileVictim.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.LoadSetfileVictim.Location = New System.Drawing.Point(2, 621)
        Me.LoadSetfileVictim.MaximumSize = New System.Drawing.Size(136, 36)
        Me.LoadSetfileVictim.MinimumSize = New System.Drawing.Size(146, 36)
        Me.LoadSetfileVictim.Name = "LoadSetfileVictim"
        Me.LoadSetfileVictim.Size = New System.Drawing.Size(146, 36)
        Me.LoadSetfileVictim.StyleController = Me.LayoutControl1
        Me.LoadSetfileVictim.TabIndex = 5
        Me.LoadSetfileVictim.Text = "IMPORT VICTIM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from SETFILE"
        '
        'SaveButton
        '
        Me.SaveButton.AllowFocus = False
        Me.SaveButton.Appearance.BackColor = System.Drawing.Color.White
        Me.SaveButton.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SaveButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SaveButton.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.SaveButton.Appearance.Options.UseBackColor = True
        Me.SaveButton.Appearance.Options.UseBorderColor = True
        Me.SaveButton.Appearance.Options.UseFont = True
        Me.SaveButton.Appearance.Options.UseForeColor = True
        Me.SaveButton.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.SaveButton.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.SaveButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SaveButton.AppearanceHovered.Options.UseBackColor = True
        Me.SaveButton.AppearanceHovered.Options.UseBorderColor = True
        Me.SaveButton.AppearanceHovered.Options.UseForeColor = True
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SaveButton.ImageOptions.Image = CType(resources.GetObject("SaveButton.ImageOptions.Image"), System.Drawing.Image)
        Me.SaveButton.ImageOptions.ImageUri.Uri = "Open;GrayScaled"
        Me.SaveButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.Far
        Me.SaveButton.Location = New System.Drawing.Point(442, 621)
        Me.SaveButton.MaximumSize = New System.Drawing.Size(40, 36)
        Me.SaveButton.MinimumSize = New System.Drawing.Size(138, 36)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(138, 36)
        Me.SaveButton.StyleController = Me.LayoutControl1
        Me.SaveButton.TabIndex = 7
        Me.SaveButton.Text = "SAVE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LINK SETUP FILE"
        '
        'LoadSetfileInterferer
        '
        Me.LoadSetfileInterferer.AllowFocus = False
        Me.LoadSetfileInterferer.Appearance.BackColor = System.Drawing.Color.White
        Me.LoadSetfileInterferer.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LoadSetfileInterferer.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LoadSetfileInterferer.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LoadSetfileInterferer.Appearance.Options.UseBackColor = True
        Me.LoadSetfileInterferer.Appearance.Options.UseBorderColor = True
        Me.LoadSetfileInterferer.Appearance.Options.UseFont = True
        Me.LoadSetfileInterferer.Appearance.Options.UseForeColor = True
        Me.LoadSetfileInterferer.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.LoadSetfileInterferer.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.LoadSetfileInterferer.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.LoadSetfileInterferer.AppearanceHovered.Options.UseBackColor = True
        Me.LoadSetfileInterferer.AppearanceHovered.Options.UseBorderColor = True
        Me.LoadSetfileInterferer.AppearanceHovered.Options.UseForeColor = True
        Me.LoadSetfileInterferer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSetfileInterferer.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LoadSetfileInterferer.ImageOptions.Image = CType(resources.GetObject("LoadSetfileInterferer.ImageOptions.Image"), System.Drawing.Image)
        Me.LoadSetfileInterferer.ImageOptions.ImageUri.Uri = "Cancel;GrayScaled"
        Me.LoadSetfileInterferer.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.LoadSetfileInterferer.Location = New System.Drawing.Point(150, 621)
        Me.LoadSetfileInterferer.MaximumSize = New System.Drawing.Size(136, 36)
        Me.LoadSetfileInterferer.MinimumSize = New System.Drawing.Size(146, 36)
        Me.LoadSetfileInterferer.Name = "LoadSetfileInterferer"
        Me.LoadSetfileInterferer.Size = New System.Drawing.Size(146, 36)
        Me.LoadSetfileInterferer.StyleController = Me.LayoutControl1
        Me.LoadSetfileInterferer.TabIndex = 5
        Me.LoadSetfileInterferer.Text = "IMPORT INTERFERER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from SETFILE"
        '
        'TimeFrameBtn
        '
        Me.TimeFrameBtn.AllowFocus = False
        Me.TimeFrameBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.TimeFrameBtn.Appearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.TimeFrameBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TimeFrameBtn.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.TimeFrameBtn.Appearance.Options.UseBackColor = True
        Me.TimeFrameBtn.Appearance.Options.UseBorderColor = True
        Me.TimeFrameBtn.Appearance.Options.UseFont = True
        Me.TimeFrameBtn.Appearance.Options.UseForeColor = True
        Me.TimeFrameBtn.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.TimeFrameBtn.AppearanceDisabled.BorderColor = System.Drawing.Color.LightGray
        Me.TimeFrameBtn.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.TimeFrameBtn.AppearanceDisabled.Options.UseBackColor = True
        Me.TimeFrameBtn.AppearanceDisabled.Options.UseBorderColor = True
        Me.TimeFrameBtn.AppearanceDisabled.Options.UseForeColor = True
        Me.TimeFrameBtn.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.TimeFrameBtn.AppearanceHovered.BorderColor = System.Drawing.Color.SteelBlue
        Me.TimeFrameBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.TimeFrameBtn.AppearanceHovered.Options.UseBackColor = True
        Me.TimeFrameBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.TimeFrameBtn.AppearanceHovered.Options.UseForeColor = True
        Me.TimeFrameBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TimeFrameBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.TimeFrameBtn.ImageOptions.Image = CType(resources.GetObject("TimeFrameBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.TimeFrameBtn.ImageOptions.ImageUri.Uri = "Open;GrayScaled"
        Me.TimeFrameBtn.Location = New System.Drawing.Point(5, 5)
        Me.TimeFrameBtn.MaximumSize = New System.Drawing.Size(486, 34)
        Me.TimeFrameBtn.MinimumSize = New System.Drawing.Size(486, 34)
        Me.TimeFrameBtn.Name = "TimeFrameBtn"
        Me.TimeFrameBtn.Size = New System.Drawing.Size(486, 34)
        Me.TimeFrameBtn.StyleController = Me.LayoutControl1
        Me.TimeFrameBtn.TabIndex = 7
        Me.TimeFrameBtn.Text = "SET TIME FRAME " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AND CRITERIA"
        '
        'InterfererOnlyBtn
        '
        Me.InterfererOnlyBtn.AllowFocus = False
        Me.InterfererOnlyBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.InterfererOnlyBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InterfererOnlyBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InterfererOnlyBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterfererOnlyBtn.Appearance.Options.UseBackColor = True
        Me.InterfererOnlyBtn.Appearance.Options.UseBorderColor = True
        Me.InterfererOnlyBtn.Appearance.Options.UseFont = True
        Me.InterfererOnlyBtn.Appearance.Options.UseForeColor = True
        Me.InterfererOnlyBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.InterfererOnlyBtn.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.InterfererOnlyBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.InterfererOnlyBtn.AppearanceHovered.Options.UseBackColor = True
        Me.InterfererOnlyBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.InterfererOnlyBtn.AppearanceHovered.Options.UseForeColor = True
        Me.InterfererOnlyBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InterfererOnlyBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.InterfererOnlyBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.Near
        Me.InterfererOnlyBtn.Location = New System.Drawing.Point(743, 5)
        Me.InterfererOnlyBtn.MaximumSize = New System.Drawing.Size(242, 34)
        Me.InterfererOnlyBtn.MinimumSize = New System.Drawing.Size(242, 34)
        Me.InterfererOnlyBtn.Name = "InterfererOnlyBtn"
        Me.InterfererOnlyBtn.Size = New System.Drawing.Size(242, 34)
        Me.InterfererOnlyBtn.StyleController = Me.LayoutControl1
        Me.InterfererOnlyBtn.TabIndex = 7
        Me.InterfererOnlyBtn.Text = "INTERFERER ONLY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LINK SETUP"
        '
        'FullLinkBtn
        '
        Me.FullLinkBtn.AllowFocus = False
        Me.FullLinkBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.FullLinkBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.FullLinkBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.FullLinkBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.FullLinkBtn.Appearance.Options.UseBackColor = True
        Me.FullLinkBtn.Appearance.Options.UseBorderColor = True
        Me.FullLinkBtn.Appearance.Options.UseFont = True
        Me.FullLinkBtn.Appearance.Options.UseForeColor = True
        Me.FullLinkBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.FullLinkBtn.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.FullLinkBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.FullLinkBtn.AppearanceHovered.Options.UseBackColor = True
        Me.FullLinkBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.FullLinkBtn.AppearanceHovered.Options.UseForeColor = True
        Me.FullLinkBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FullLinkBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.FullLinkBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.Near
        Me.FullLinkBtn.Location = New System.Drawing.Point(499, 5)
        Me.FullLinkBtn.MaximumSize = New System.Drawing.Size(242, 34)
        Me.FullLinkBtn.MinimumSize = New System.Drawing.Size(242, 34)
        Me.FullLinkBtn.Name = "FullLinkBtn"
        Me.FullLinkBtn.Size = New System.Drawing.Size(242, 34)
        Me.FullLinkBtn.StyleController = Me.LayoutControl1
        Me.FullLinkBtn.TabIndex = 7
        Me.FullLinkBtn.Text = "FULL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LINK SETUP "
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem4, Me.LayoutControlItem6, Me.LayoutControlItem8, Me.LCIClose5, Me.LCIClose1, Me.LCGParameters})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(990, 659)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LoadButton
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(298, 619)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(144, 44)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(142, 40)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(142, 40)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.SaveButton
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(440, 619)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(144, 44)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(142, 40)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(142, 40)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "LayoutControlItem1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.CloseButton
        Me.LayoutControlItem6.Location = New System.Drawing.Point(886, 619)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(104, 40)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.SetupFile
        Me.LayoutControlItem8.Location = New System.Drawing.Point(582, 619)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(304, 40)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LCIClose5
        '
        Me.LCIClose5.Control = Me.LoadSetfileVictim
        Me.LCIClose5.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose5.Location = New System.Drawing.Point(0, 619)
        Me.LCIClose5.MaxSize = New System.Drawing.Size(149, 44)
        Me.LCIClose5.MinSize = New System.Drawing.Size(149, 40)
        Me.LCIClose5.Name = "LCIClose5"
        Me.LCIClose5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 4)
        Me.LCIClose5.Size = New System.Drawing.Size(149, 40)
        Me.LCIClose5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIClose5.Text = "LayoutControlItem2"
        Me.LCIClose5.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose5.TextVisible = False
        '
        'LCIClose1
        '
        Me.LCIClose1.Control = Me.LoadSetfileInterferer
        Me.LCIClose1.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose1.Location = New System.Drawing.Point(149, 619)
        Me.LCIClose1.MaxSize = New System.Drawing.Size(149, 44)
        Me.LCIClose1.MinSize = New System.Drawing.Size(149, 40)
        Me.LCIClose1.Name = "LCIClose1"
        Me.LCIClose1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 2, 4)
        Me.LCIClose1.Size = New System.Drawing.Size(149, 40)
        Me.LCIClose1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIClose1.Text = "LayoutControlItem2"
        Me.LCIClose1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose1.TextVisible = False
        '
        'LCGParameters
        '
        Me.LCGParameters.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGParameters.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGParameters.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCI_PC4_RX, Me.LCI_PC3_RX, Me.LCI_PC2_RX, Me.LCI_PC1_RX, Me.EmptySpaceItem2, Me.LayoutControlItem3, Me.LCI_PC3_TX, Me.LCI_PC2_TX, Me.LCI_PC1_TX, Me.LayoutControlItem2, Me.LCI_PC4_TX, Me.LayoutControlItem7, Me.LayoutControlItem11, Me.LayoutControlItem5})
        Me.LCGParameters.Location = New System.Drawing.Point(0, 0)
        Me.LCGParameters.Name = "LCGParameters"
        Me.LCGParameters.OptionsItemText.TextToControlDistance = 5
        Me.LCGParameters.Size = New System.Drawing.Size(990, 619)
        Me.LCGParameters.TextVisible = False
        '
        'LCI_PC4_RX
        '
        Me.LCI_PC4_RX.Control = Me.PC4_RX
        Me.LCI_PC4_RX.CustomizationFormText = "LayoutControlItem1"
        Me.LCI_PC4_RX.Location = New System.Drawing.Point(0, 486)
        Me.LCI_PC4_RX.Name = "LCI_PC4_RX"
        Me.LCI_PC4_RX.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 0, 0)
        Me.LCI_PC4_RX.Size = New System.Drawing.Size(492, 127)
        Me.LCI_PC4_RX.Text = "LayoutControlItem1"
        Me.LCI_PC4_RX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI_PC4_RX.TextVisible = False
        '
        'LCI_PC3_RX
        '
        Me.LCI_PC3_RX.Control = Me.PC3_RX
        Me.LCI_PC3_RX.CustomizationFormText = "LayoutControlItem1"
        Me.LCI_PC3_RX.Location = New System.Drawing.Point(0, 359)
        Me.LCI_PC3_RX.Name = "LCI_PC3_RX"
        Me.LCI_PC3_RX.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 0, 0)
        Me.LCI_PC3_RX.Size = New System.Drawing.Size(492, 127)
        Me.LCI_PC3_RX.Text = "LayoutControlItem1"
        Me.LCI_PC3_RX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI_PC3_RX.TextVisible = False
        '
        'LCI_PC2_RX
        '
        Me.LCI_PC2_RX.Control = Me.PC2_RX
        Me.LCI_PC2_RX.CustomizationFormText = "LayoutControlItem1"
        Me.LCI_PC2_RX.Location = New System.Drawing.Point(0, 256)
        Me.LCI_PC2_RX.Name = "LCI_PC2_RX"
        Me.LCI_PC2_RX.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 0, 0)
        Me.LCI_PC2_RX.Size = New System.Drawing.Size(492, 90)
        Me.LCI_PC2_RX.Text = "LayoutControlItem1"
        Me.LCI_PC2_RX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI_PC2_RX.TextVisible = False
        '
        'LCI_PC1_RX
        '
        Me.LCI_PC1_RX.Control = Me.PC1_RX
        Me.LCI_PC1_RX.Location = New System.Drawing.Point(0, 66)
        Me.LCI_PC1_RX.Name = "LCI_PC1_RX"
        Me.LCI_PC1_RX.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 0, 0)
        Me.LCI_PC1_RX.Size = New System.Drawing.Size(492, 190)
        Me.LCI_PC1_RX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI_PC1_RX.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 346)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(492, 13)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.ReceiverTypeCombo
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 38)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 4, 2, 0)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(492, 28)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCI_PC3_TX
        '
        Me.LCI_PC3_TX.Control = Me.PC3_TX
        Me.LCI_PC3_TX.CustomizationFormText = "LayoutControlItem1"
        Me.LCI_PC3_TX.Location = New System.Drawing.Point(492, 359)
        Me.LCI_PC3_TX.Name = "LCI_PC3_TX"
        Me.LCI_PC3_TX.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 0, 0)
        Me.LCI_PC3_TX.Size = New System.Drawing.Size(492, 127)
        Me.LCI_PC3_TX.Text = "LayoutControlItem1"
        Me.LCI_PC3_TX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI_PC3_TX.TextVisible = False
        '
        'LCI_PC2_TX
        '
        Me.LCI_PC2_TX.Control = Me.PC2_TX
        Me.LCI_PC2_TX.CustomizationFormText = "LayoutControlItem1"
        Me.LCI_PC2_TX.Location = New System.Drawing.Point(492, 256)
        Me.LCI_PC2_TX.Name = "LCI_PC2_TX"
        Me.LCI_PC2_TX.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 0, 0)
        Me.LCI_PC2_TX.Size = New System.Drawing.Size(492, 103)
        Me.LCI_PC2_TX.Text = "LayoutControlItem1"
        Me.LCI_PC2_TX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI_PC2_TX.TextVisible = False
        '
        'LCI_PC1_TX
        '
        Me.LCI_PC1_TX.Control = Me.PC1_TX
        Me.LCI_PC1_TX.CustomizationFormText = "LayoutControlItem1"
        Me.LCI_PC1_TX.Location = New System.Drawing.Point(492, 66)
        Me.LCI_PC1_TX.Name = "LCI_PC1_TX"
        Me.LCI_PC1_TX.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 0, 0)
        Me.LCI_PC1_TX.Size = New System.Drawing.Size(492, 190)
        Me.LCI_PC1_TX.Text = "LayoutControlItem1"
        Me.LCI_PC1_TX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI_PC1_TX.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.TransmitterTypeCombo
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(492, 38)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 0)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(492, 28)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCI_PC4_TX
        '
        Me.LCI_PC4_TX.Control = Me.PC4_TX
        Me.LCI_PC4_TX.CustomizationFormText = "LayoutControlItem1"
        Me.LCI_PC4_TX.Location = New System.Drawing.Point(492, 486)
        Me.LCI_PC4_TX.Name = "LCI_PC4_TX"
        Me.LCI_PC4_TX.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 0, 0)
        Me.LCI_PC4_TX.Size = New System.Drawing.Size(492, 127)
        Me.LCI_PC4_TX.Text = "LayoutControlItem1"
        Me.LCI_PC4_TX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI_PC4_TX.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.InterfererOnlyBtn
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(738, 0)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(246, 38)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(246, 38)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(246, 38)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem1"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.FullLinkBtn
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(492, 0)
        Me.LayoutControlItem11.MaxSize = New System.Drawing.Size(246, 38)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(246, 38)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 0, 2, 2)
        Me.LayoutControlItem11.Size = New System.Drawing.Size(246, 38)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.Text = "LayoutControlItem1"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.TimeFrameBtn
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(492, 36)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(492, 36)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 4, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(492, 38)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "LayoutControlItem1"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LinkSetupMgmForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 659)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("LinkSetupMgmForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "VS2010"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "LinkSetupMgmForm"
        Me.Text = "LINK SETUP MANAGER"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PC1_RX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC2_RX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC3_RX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC4_RX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC1_TX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC3_TX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC4_TX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC2_TX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransmitterTypeCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiverTypeCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGParameters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_PC4_RX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_PC3_RX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_PC2_RX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_PC1_RX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_PC3_TX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_PC2_TX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_PC1_TX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_PC4_TX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As LayoutControl
    Friend WithEvents LayoutControlGroup1 As LayoutControlGroup
    Friend WithEvents PC1_RX As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PC2_RX As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PC3_RX As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PC4_RX As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PC1_TX As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PC3_TX As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PC4_TX As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PC2_TX As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TransmitterTypeCombo As ComboBoxEdit
    Friend WithEvents ReceiverTypeCombo As ComboBoxEdit
    Friend WithEvents LoadButton As SimpleButton
    Friend WithEvents LoadSetfileVictim As SimpleButton
    Friend WithEvents LCIClose5 As LayoutControlItem
    Friend WithEvents SaveButton As SimpleButton
    Friend WithEvents LoadSetfileInterferer As SimpleButton
    Friend WithEvents LCIClose1 As LayoutControlItem
    Friend WithEvents TimeFrameBtn As SimpleButton
    Friend WithEvents CloseButton As SimpleButton
    Friend WithEvents LayoutControlItem1 As LayoutControlItem
    Friend WithEvents LayoutControlItem4 As LayoutControlItem
    Friend WithEvents LayoutControlItem6 As LayoutControlItem
    Friend WithEvents LayoutControlItem5 As LayoutControlItem
    Friend WithEvents InterfererOnlyBtn As SimpleButton
    Friend WithEvents LayoutControlItem7 As LayoutControlItem
    Friend WithEvents SetupFile As LabelControl
    Friend WithEvents LayoutControlItem8 As LayoutControlItem
    Friend WithEvents FullLinkBtn As SimpleButton
    Friend WithEvents LayoutControlItem11 As LayoutControlItem
    Friend WithEvents LCGParameters As LayoutControlGroup

    Friend WithEvents LCI_PC4_RX As LayoutControlItem
    Friend WithEvents LCI_PC3_RX As LayoutControlItem
    Friend WithEvents LCI_PC2_RX As LayoutControlItem
    Friend WithEvents LCI_PC1_RX As LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As EmptySpaceItem
    Friend WithEvents LayoutControlItem3 As LayoutControlItem
    Friend WithEvents LCI_PC3_TX As LayoutControlItem
    Friend WithEvents LCI_PC2_TX As LayoutControlItem
    Friend WithEvents LCI_PC1_TX As LayoutControlItem
    Friend WithEvents LayoutControlItem2 As LayoutControlItem
    Friend WithEvents LCI_PC4_TX As LayoutControlItem
End Class
