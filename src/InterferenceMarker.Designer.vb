<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InterferenceMarker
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
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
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
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.MarginButton = New DevExpress.XtraEditors.SimpleButton()
        Me.Kind1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.MarkerBtn1 = New DevExpress.XtraEditors.CheckButton()
        Me.X1 = New DevExpress.XtraEditors.TextEdit()
        Me.Y1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New DevExpress.XtraEditors.TextEdit()
        Me.X2 = New DevExpress.XtraEditors.TextEdit()
        Me.Y2 = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New DevExpress.XtraEditors.TextEdit()
        Me.MarkerBtn2 = New DevExpress.XtraEditors.CheckButton()
        Me.X3 = New DevExpress.XtraEditors.TextEdit()
        Me.Y3 = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New DevExpress.XtraEditors.TextEdit()
        Me.MarkerBtn3 = New DevExpress.XtraEditors.CheckButton()
        Me.Color1 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.Color2 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.Color3 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.Kind2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Kind3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIX1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILabel1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMarker1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIX2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILabel2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMarker2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIX3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILabel3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMarker3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColor3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIKind1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIKind2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIKind3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMarker = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Kind1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Color1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Color2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Color3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kind2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kind3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMarker1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMarker2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMarker3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIKind1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIKind2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIKind3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMarker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.MarginButton)
        Me.LayoutControl1.Controls.Add(Me.Kind1)
        Me.LayoutControl1.Controls.Add(Me.MarkerBtn1)
        Me.LayoutControl1.Controls.Add(Me.X1)
        Me.LayoutControl1.Controls.Add(Me.Y1)
        Me.LayoutControl1.Controls.Add(Me.Label1)
        Me.LayoutControl1.Controls.Add(Me.X2)
        Me.LayoutControl1.Controls.Add(Me.Y2)
        Me.LayoutControl1.Controls.Add(Me.Label2)
        Me.LayoutControl1.Controls.Add(Me.MarkerBtn2)
        Me.LayoutControl1.Controls.Add(Me.X3)
        Me.LayoutControl1.Controls.Add(Me.Y3)
        Me.LayoutControl1.Controls.Add(Me.Label3)
        Me.LayoutControl1.Controls.Add(Me.MarkerBtn3)
        Me.LayoutControl1.Controls.Add(Me.Color1)
        Me.LayoutControl1.Controls.Add(Me.Color2)
        Me.LayoutControl1.Controls.Add(Me.Color3)
        Me.LayoutControl1.Controls.Add(Me.Kind2)
        Me.LayoutControl1.Controls.Add(Me.Kind3)
        Me.LayoutControl1.Controls.Add(Me.LabelControl9)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(178, 123, 650, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(438, 120)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'MarginButton
        '
        Me.MarginButton.AllowFocus = False
        Me.MarginButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.MarginButton.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MarginButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MarginButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.MarginButton.Appearance.Options.UseBackColor = True
        Me.MarginButton.Appearance.Options.UseBorderColor = True
        Me.MarginButton.Appearance.Options.UseFont = True
        Me.MarginButton.Appearance.Options.UseForeColor = True
        Me.MarginButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MarginButton.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.MarginButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.MarginButton.AppearanceHovered.Options.UseBackColor = True
        Me.MarginButton.AppearanceHovered.Options.UseBorderColor = True
        Me.MarginButton.AppearanceHovered.Options.UseForeColor = True
        Me.MarginButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MarginButton.Location = New System.Drawing.Point(371, 40)
        Me.MarginButton.MinimumSize = New System.Drawing.Size(0, 75)
        Me.MarginButton.Name = "MarginButton"
        Me.MarginButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.MarginButton.Size = New System.Drawing.Size(62, 75)
        Me.MarginButton.StyleController = Me.LayoutControl1
        Me.MarginButton.TabIndex = 54
        Me.MarginButton.Text = "COMPUTE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MARGIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CDF"
        '
        'Kind1
        '
        Me.Kind1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kind1.Location = New System.Drawing.Point(307, 40)
        Me.Kind1.MaximumSize = New System.Drawing.Size(60, 0)
        Me.Kind1.MinimumSize = New System.Drawing.Size(60, 22)
        Me.Kind1.Name = "Kind1"
        Me.Kind1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Kind1.Properties.Appearance.Options.UseBorderColor = True
        Me.Kind1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.Kind1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.Kind1.Properties.Items.AddRange(New Object() {"Circle", "Square", "Cross", "Diamond", "Triangle"})
        Me.Kind1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Kind1.Size = New System.Drawing.Size(60, 22)
        Me.Kind1.StyleController = Me.LayoutControl1
        Me.Kind1.TabIndex = 53
        '
        'MarkerBtn1
        '
        Me.MarkerBtn1.AllowFocus = False
        Me.MarkerBtn1.Appearance.BackColor = System.Drawing.Color.White
        Me.MarkerBtn1.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MarkerBtn1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MarkerBtn1.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.MarkerBtn1.Appearance.Options.UseBackColor = True
        Me.MarkerBtn1.Appearance.Options.UseBorderColor = True
        Me.MarkerBtn1.Appearance.Options.UseFont = True
        Me.MarkerBtn1.Appearance.Options.UseForeColor = True
        Me.MarkerBtn1.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn1.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.MarkerBtn1.AppearanceHovered.Options.UseBackColor = True
        Me.MarkerBtn1.AppearanceHovered.Options.UseBorderColor = True
        Me.MarkerBtn1.AppearanceHovered.Options.UseForeColor = True
        Me.MarkerBtn1.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn1.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn1.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.MarkerBtn1.AppearancePressed.Options.UseBackColor = True
        Me.MarkerBtn1.AppearancePressed.Options.UseBorderColor = True
        Me.MarkerBtn1.AppearancePressed.Options.UseForeColor = True
        Me.MarkerBtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MarkerBtn1.Location = New System.Drawing.Point(5, 40)
        Me.MarkerBtn1.MaximumSize = New System.Drawing.Size(22, 22)
        Me.MarkerBtn1.MinimumSize = New System.Drawing.Size(22, 22)
        Me.MarkerBtn1.Name = "MarkerBtn1"
        Me.MarkerBtn1.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.MarkerBtn1.Size = New System.Drawing.Size(22, 22)
        Me.MarkerBtn1.StyleController = Me.LayoutControl1
        Me.MarkerBtn1.TabIndex = 51
        Me.MarkerBtn1.Text = "M"
        '
        'X1
        '
        Me.X1.Location = New System.Drawing.Point(31, 40)
        Me.X1.MinimumSize = New System.Drawing.Size(55, 22)
        Me.X1.Name = "X1"
        Me.X1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X1.Properties.Appearance.Options.UseBorderColor = True
        Me.X1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.X1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X1.Size = New System.Drawing.Size(55, 22)
        Me.X1.StyleController = Me.LayoutControl1
        Me.X1.TabIndex = 50
        '
        'Y1
        '
        Me.Y1.Location = New System.Drawing.Point(90, 40)
        Me.Y1.MinimumSize = New System.Drawing.Size(55, 22)
        Me.Y1.Name = "Y1"
        Me.Y1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y1.Properties.Appearance.Options.UseBorderColor = True
        Me.Y1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Y1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Y1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y1.Size = New System.Drawing.Size(55, 22)
        Me.Y1.StyleController = Me.LayoutControl1
        Me.Y1.TabIndex = 50
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(149, 40)
        Me.Label1.MinimumSize = New System.Drawing.Size(100, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Label1.Properties.Appearance.Options.UseBorderColor = True
        Me.Label1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Label1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Label1.Size = New System.Drawing.Size(100, 22)
        Me.Label1.StyleController = Me.LayoutControl1
        Me.Label1.TabIndex = 50
        '
        'X2
        '
        Me.X2.Location = New System.Drawing.Point(31, 66)
        Me.X2.MinimumSize = New System.Drawing.Size(55, 22)
        Me.X2.Name = "X2"
        Me.X2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X2.Properties.Appearance.Options.UseBorderColor = True
        Me.X2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.X2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X2.Size = New System.Drawing.Size(55, 22)
        Me.X2.StyleController = Me.LayoutControl1
        Me.X2.TabIndex = 50
        '
        'Y2
        '
        Me.Y2.Location = New System.Drawing.Point(90, 66)
        Me.Y2.MinimumSize = New System.Drawing.Size(55, 22)
        Me.Y2.Name = "Y2"
        Me.Y2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y2.Properties.Appearance.Options.UseBorderColor = True
        Me.Y2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Y2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Y2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y2.Size = New System.Drawing.Size(55, 22)
        Me.Y2.StyleController = Me.LayoutControl1
        Me.Y2.TabIndex = 50
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(149, 66)
        Me.Label2.MinimumSize = New System.Drawing.Size(100, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Label2.Properties.Appearance.Options.UseBorderColor = True
        Me.Label2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Label2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Label2.Size = New System.Drawing.Size(100, 22)
        Me.Label2.StyleController = Me.LayoutControl1
        Me.Label2.TabIndex = 50
        '
        'MarkerBtn2
        '
        Me.MarkerBtn2.AllowFocus = False
        Me.MarkerBtn2.Appearance.BackColor = System.Drawing.Color.White
        Me.MarkerBtn2.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MarkerBtn2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MarkerBtn2.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.MarkerBtn2.Appearance.Options.UseBackColor = True
        Me.MarkerBtn2.Appearance.Options.UseBorderColor = True
        Me.MarkerBtn2.Appearance.Options.UseFont = True
        Me.MarkerBtn2.Appearance.Options.UseForeColor = True
        Me.MarkerBtn2.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn2.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.MarkerBtn2.AppearanceHovered.Options.UseBackColor = True
        Me.MarkerBtn2.AppearanceHovered.Options.UseBorderColor = True
        Me.MarkerBtn2.AppearanceHovered.Options.UseForeColor = True
        Me.MarkerBtn2.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn2.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn2.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.MarkerBtn2.AppearancePressed.Options.UseBackColor = True
        Me.MarkerBtn2.AppearancePressed.Options.UseBorderColor = True
        Me.MarkerBtn2.AppearancePressed.Options.UseForeColor = True
        Me.MarkerBtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MarkerBtn2.Location = New System.Drawing.Point(5, 67)
        Me.MarkerBtn2.MaximumSize = New System.Drawing.Size(22, 22)
        Me.MarkerBtn2.MinimumSize = New System.Drawing.Size(22, 22)
        Me.MarkerBtn2.Name = "MarkerBtn2"
        Me.MarkerBtn2.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.MarkerBtn2.Size = New System.Drawing.Size(22, 22)
        Me.MarkerBtn2.StyleController = Me.LayoutControl1
        Me.MarkerBtn2.TabIndex = 51
        Me.MarkerBtn2.Text = "M"
        '
        'X3
        '
        Me.X3.Location = New System.Drawing.Point(31, 93)
        Me.X3.MinimumSize = New System.Drawing.Size(55, 22)
        Me.X3.Name = "X3"
        Me.X3.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X3.Properties.Appearance.Options.UseBorderColor = True
        Me.X3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.X3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X3.Size = New System.Drawing.Size(55, 22)
        Me.X3.StyleController = Me.LayoutControl1
        Me.X3.TabIndex = 50
        '
        'Y3
        '
        Me.Y3.Location = New System.Drawing.Point(90, 93)
        Me.Y3.MinimumSize = New System.Drawing.Size(55, 22)
        Me.Y3.Name = "Y3"
        Me.Y3.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y3.Properties.Appearance.Options.UseBorderColor = True
        Me.Y3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Y3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Y3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y3.Size = New System.Drawing.Size(55, 22)
        Me.Y3.StyleController = Me.LayoutControl1
        Me.Y3.TabIndex = 50
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(149, 93)
        Me.Label3.MinimumSize = New System.Drawing.Size(100, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Label3.Properties.Appearance.Options.UseBorderColor = True
        Me.Label3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Label3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Label3.Size = New System.Drawing.Size(100, 22)
        Me.Label3.StyleController = Me.LayoutControl1
        Me.Label3.TabIndex = 50
        '
        'MarkerBtn3
        '
        Me.MarkerBtn3.AllowFocus = False
        Me.MarkerBtn3.Appearance.BackColor = System.Drawing.Color.White
        Me.MarkerBtn3.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MarkerBtn3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MarkerBtn3.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.MarkerBtn3.Appearance.Options.UseBackColor = True
        Me.MarkerBtn3.Appearance.Options.UseBorderColor = True
        Me.MarkerBtn3.Appearance.Options.UseFont = True
        Me.MarkerBtn3.Appearance.Options.UseForeColor = True
        Me.MarkerBtn3.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn3.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn3.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.MarkerBtn3.AppearanceHovered.Options.UseBackColor = True
        Me.MarkerBtn3.AppearanceHovered.Options.UseBorderColor = True
        Me.MarkerBtn3.AppearanceHovered.Options.UseForeColor = True
        Me.MarkerBtn3.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn3.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkerBtn3.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.MarkerBtn3.AppearancePressed.Options.UseBackColor = True
        Me.MarkerBtn3.AppearancePressed.Options.UseBorderColor = True
        Me.MarkerBtn3.AppearancePressed.Options.UseForeColor = True
        Me.MarkerBtn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MarkerBtn3.Location = New System.Drawing.Point(5, 93)
        Me.MarkerBtn3.MaximumSize = New System.Drawing.Size(22, 22)
        Me.MarkerBtn3.MinimumSize = New System.Drawing.Size(22, 22)
        Me.MarkerBtn3.Name = "MarkerBtn3"
        Me.MarkerBtn3.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.MarkerBtn3.Size = New System.Drawing.Size(22, 22)
        Me.MarkerBtn3.StyleController = Me.LayoutControl1
        Me.MarkerBtn3.TabIndex = 51
        Me.MarkerBtn3.Text = "M"
        '
        'Color1
        '
        Me.Color1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Color1.EditValue = System.Drawing.Color.Empty
        Me.Color1.Location = New System.Drawing.Point(251, 40)
        Me.Color1.MaximumSize = New System.Drawing.Size(50, 22)
        Me.Color1.MinimumSize = New System.Drawing.Size(50, 22)
        Me.Color1.Name = "Color1"
        Me.Color1.Properties.AllowFocused = False
        Me.Color1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Color1.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Color1.Properties.Appearance.Options.UseBorderColor = True
        Me.Color1.Properties.Appearance.Options.UseForeColor = True
        Me.Color1.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.Color1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject5.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject5.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.Options.UseBackColor = True
        SerializableAppearanceObject5.Options.UseBorderColor = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        Me.Color1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.Color1.Size = New System.Drawing.Size(50, 22)
        Me.Color1.StyleController = Me.LayoutControl1
        Me.Color1.TabIndex = 44
        '
        'Color2
        '
        Me.Color2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Color2.EditValue = System.Drawing.Color.Empty
        Me.Color2.Location = New System.Drawing.Point(251, 67)
        Me.Color2.MaximumSize = New System.Drawing.Size(50, 22)
        Me.Color2.MinimumSize = New System.Drawing.Size(50, 22)
        Me.Color2.Name = "Color2"
        Me.Color2.Properties.AllowFocused = False
        Me.Color2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Color2.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Color2.Properties.Appearance.Options.UseBorderColor = True
        Me.Color2.Properties.Appearance.Options.UseForeColor = True
        Me.Color2.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.Color2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject9.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject9.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject9.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject9.Options.UseBackColor = True
        SerializableAppearanceObject9.Options.UseBorderColor = True
        SerializableAppearanceObject9.Options.UseForeColor = True
        Me.Color2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.Color2.Size = New System.Drawing.Size(50, 22)
        Me.Color2.StyleController = Me.LayoutControl1
        Me.Color2.TabIndex = 44
        '
        'Color3
        '
        Me.Color3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Color3.EditValue = System.Drawing.Color.Empty
        Me.Color3.Location = New System.Drawing.Point(251, 93)
        Me.Color3.MaximumSize = New System.Drawing.Size(50, 22)
        Me.Color3.MinimumSize = New System.Drawing.Size(50, 22)
        Me.Color3.Name = "Color3"
        Me.Color3.Properties.AllowFocused = False
        Me.Color3.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Color3.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Color3.Properties.Appearance.Options.UseBorderColor = True
        Me.Color3.Properties.Appearance.Options.UseForeColor = True
        Me.Color3.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.Color3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject13.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject13.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject13.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject13.Options.UseBackColor = True
        SerializableAppearanceObject13.Options.UseBorderColor = True
        SerializableAppearanceObject13.Options.UseForeColor = True
        Me.Color3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.Color3.Size = New System.Drawing.Size(50, 22)
        Me.Color3.StyleController = Me.LayoutControl1
        Me.Color3.TabIndex = 44
        '
        'Kind2
        '
        Me.Kind2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kind2.Location = New System.Drawing.Point(307, 67)
        Me.Kind2.MaximumSize = New System.Drawing.Size(60, 0)
        Me.Kind2.MinimumSize = New System.Drawing.Size(60, 22)
        Me.Kind2.Name = "Kind2"
        Me.Kind2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Kind2.Properties.Appearance.Options.UseBorderColor = True
        Me.Kind2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject17.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject17.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject17.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject17.Options.UseBackColor = True
        SerializableAppearanceObject17.Options.UseBorderColor = True
        SerializableAppearanceObject17.Options.UseForeColor = True
        Me.Kind2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.Kind2.Properties.Items.AddRange(New Object() {"Circle", "Square", "Cross", "Diamond", "Triangle"})
        Me.Kind2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Kind2.Size = New System.Drawing.Size(60, 22)
        Me.Kind2.StyleController = Me.LayoutControl1
        Me.Kind2.TabIndex = 53
        '
        'Kind3
        '
        Me.Kind3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kind3.Location = New System.Drawing.Point(307, 93)
        Me.Kind3.MaximumSize = New System.Drawing.Size(60, 0)
        Me.Kind3.MinimumSize = New System.Drawing.Size(60, 22)
        Me.Kind3.Name = "Kind3"
        Me.Kind3.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Kind3.Properties.Appearance.Options.UseBorderColor = True
        Me.Kind3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject21.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject21.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject21.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject21.Options.UseBackColor = True
        SerializableAppearanceObject21.Options.UseBorderColor = True
        SerializableAppearanceObject21.Options.UseForeColor = True
        Me.Kind3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.Kind3.Properties.Items.AddRange(New Object() {"Circle", "Square", "Cross", "Diamond", "Triangle"})
        Me.Kind3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Kind3.Size = New System.Drawing.Size(60, 22)
        Me.Kind3.StyleController = Me.LayoutControl1
        Me.Kind3.TabIndex = 53
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl9.MaximumSize = New System.Drawing.Size(390, 18)
        Me.LabelControl9.MinimumSize = New System.Drawing.Size(432, 18)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(432, 18)
        Me.LabelControl9.StyleController = Me.LayoutControl1
        Me.LabelControl9.TabIndex = 48
        Me.LabelControl9.Text = "CHART MARKERS"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIX1, Me.LCIY1, Me.LCILabel1, Me.LCIMarker1, Me.LCIX2, Me.LCIY2, Me.LCILabel2, Me.LCIMarker2, Me.LCIX3, Me.LCIY3, Me.LCILabel3, Me.LCIMarker3, Me.LCIColor1, Me.LCIColor2, Me.LCIColor3, Me.LCIKind1, Me.LCIKind2, Me.LCIKind3, Me.LCIMarker, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 1
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(438, 120)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIX1
        '
        Me.LCIX1.Control = Me.X1
        Me.LCIX1.CustomizationFormText = "LayoutControlItem10"
        Me.LCIX1.Location = New System.Drawing.Point(26, 22)
        Me.LCIX1.Name = "LCIX1"
        Me.LCIX1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIX1.Size = New System.Drawing.Size(59, 39)
        Me.LCIX1.Text = "X"
        Me.LCIX1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIX1.TextSize = New System.Drawing.Size(31, 12)
        '
        'LCIY1
        '
        Me.LCIY1.Control = Me.Y1
        Me.LCIY1.CustomizationFormText = "LayoutControlItem10"
        Me.LCIY1.Location = New System.Drawing.Point(85, 22)
        Me.LCIY1.Name = "LCIY1"
        Me.LCIY1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIY1.Size = New System.Drawing.Size(59, 39)
        Me.LCIY1.Text = "Y"
        Me.LCIY1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIY1.TextSize = New System.Drawing.Size(31, 12)
        '
        'LCILabel1
        '
        Me.LCILabel1.Control = Me.Label1
        Me.LCILabel1.CustomizationFormText = "LayoutControlItem10"
        Me.LCILabel1.Location = New System.Drawing.Point(144, 22)
        Me.LCILabel1.Name = "LCILabel1"
        Me.LCILabel1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILabel1.Size = New System.Drawing.Size(104, 39)
        Me.LCILabel1.Text = "Label"
        Me.LCILabel1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILabel1.TextSize = New System.Drawing.Size(31, 12)
        '
        'LCIMarker1
        '
        Me.LCIMarker1.Control = Me.MarkerBtn1
        Me.LCIMarker1.Location = New System.Drawing.Point(0, 22)
        Me.LCIMarker1.MinSize = New System.Drawing.Size(26, 1)
        Me.LCIMarker1.Name = "LCIMarker1"
        Me.LCIMarker1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMarker1.Size = New System.Drawing.Size(26, 40)
        Me.LCIMarker1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMarker1.Text = " "
        Me.LCIMarker1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMarker1.TextSize = New System.Drawing.Size(31, 12)
        '
        'LCIX2
        '
        Me.LCIX2.Control = Me.X2
        Me.LCIX2.CustomizationFormText = "LayoutControlItem10"
        Me.LCIX2.Location = New System.Drawing.Point(26, 61)
        Me.LCIX2.Name = "LCIX2"
        Me.LCIX2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIX2.Size = New System.Drawing.Size(59, 27)
        Me.LCIX2.Text = "LayoutControlItem10"
        Me.LCIX2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIX2.TextVisible = False
        '
        'LCIY2
        '
        Me.LCIY2.Control = Me.Y2
        Me.LCIY2.CustomizationFormText = "LayoutControlItem10"
        Me.LCIY2.Location = New System.Drawing.Point(85, 61)
        Me.LCIY2.Name = "LCIY2"
        Me.LCIY2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIY2.Size = New System.Drawing.Size(59, 27)
        Me.LCIY2.Text = "LayoutControlItem10"
        Me.LCIY2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIY2.TextVisible = False
        '
        'LCILabel2
        '
        Me.LCILabel2.Control = Me.Label2
        Me.LCILabel2.CustomizationFormText = "LayoutControlItem10"
        Me.LCILabel2.Location = New System.Drawing.Point(144, 61)
        Me.LCILabel2.Name = "LCILabel2"
        Me.LCILabel2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILabel2.Size = New System.Drawing.Size(104, 27)
        Me.LCILabel2.Text = "LayoutControlItem10"
        Me.LCILabel2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILabel2.TextVisible = False
        '
        'LCIMarker2
        '
        Me.LCIMarker2.Control = Me.MarkerBtn2
        Me.LCIMarker2.CustomizationFormText = "LCIMarker1"
        Me.LCIMarker2.Location = New System.Drawing.Point(0, 62)
        Me.LCIMarker2.Name = "LCIMarker2"
        Me.LCIMarker2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMarker2.Size = New System.Drawing.Size(26, 26)
        Me.LCIMarker2.Text = "LCIMarker1"
        Me.LCIMarker2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMarker2.TextVisible = False
        '
        'LCIX3
        '
        Me.LCIX3.Control = Me.X3
        Me.LCIX3.CustomizationFormText = "LayoutControlItem10"
        Me.LCIX3.Location = New System.Drawing.Point(26, 88)
        Me.LCIX3.Name = "LCIX3"
        Me.LCIX3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIX3.Size = New System.Drawing.Size(59, 26)
        Me.LCIX3.Text = "LayoutControlItem10"
        Me.LCIX3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIX3.TextVisible = False
        '
        'LCIY3
        '
        Me.LCIY3.Control = Me.Y3
        Me.LCIY3.CustomizationFormText = "LayoutControlItem10"
        Me.LCIY3.Location = New System.Drawing.Point(85, 88)
        Me.LCIY3.Name = "LCIY3"
        Me.LCIY3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIY3.Size = New System.Drawing.Size(59, 26)
        Me.LCIY3.Text = "LayoutControlItem10"
        Me.LCIY3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIY3.TextVisible = False
        '
        'LCILabel3
        '
        Me.LCILabel3.Control = Me.Label3
        Me.LCILabel3.CustomizationFormText = "LayoutControlItem10"
        Me.LCILabel3.Location = New System.Drawing.Point(144, 88)
        Me.LCILabel3.Name = "LCILabel3"
        Me.LCILabel3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILabel3.Size = New System.Drawing.Size(104, 26)
        Me.LCILabel3.Text = "LayoutControlItem10"
        Me.LCILabel3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILabel3.TextVisible = False
        '
        'LCIMarker3
        '
        Me.LCIMarker3.Control = Me.MarkerBtn3
        Me.LCIMarker3.CustomizationFormText = "LCIMarker1"
        Me.LCIMarker3.Location = New System.Drawing.Point(0, 88)
        Me.LCIMarker3.Name = "LCIMarker3"
        Me.LCIMarker3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMarker3.Size = New System.Drawing.Size(26, 26)
        Me.LCIMarker3.Text = "LCIMarker1"
        Me.LCIMarker3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMarker3.TextVisible = False
        '
        'LCIColor1
        '
        Me.LCIColor1.Control = Me.Color1
        Me.LCIColor1.CustomizationFormText = "LayoutControlItem6"
        Me.LCIColor1.Location = New System.Drawing.Point(248, 22)
        Me.LCIColor1.MinSize = New System.Drawing.Size(54, 40)
        Me.LCIColor1.Name = "LCIColor1"
        Me.LCIColor1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        Me.LCIColor1.Size = New System.Drawing.Size(54, 40)
        Me.LCIColor1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColor1.Text = "Color"
        Me.LCIColor1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIColor1.TextSize = New System.Drawing.Size(31, 12)
        '
        'LCIColor2
        '
        Me.LCIColor2.Control = Me.Color2
        Me.LCIColor2.CustomizationFormText = "LayoutControlItem6"
        Me.LCIColor2.Location = New System.Drawing.Point(248, 62)
        Me.LCIColor2.Name = "LCIColor2"
        Me.LCIColor2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        Me.LCIColor2.Size = New System.Drawing.Size(54, 26)
        Me.LCIColor2.Text = "LayoutControlItem6"
        Me.LCIColor2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIColor2.TextVisible = False
        '
        'LCIColor3
        '
        Me.LCIColor3.Control = Me.Color3
        Me.LCIColor3.CustomizationFormText = "LayoutControlItem6"
        Me.LCIColor3.Location = New System.Drawing.Point(248, 88)
        Me.LCIColor3.Name = "LCIColor3"
        Me.LCIColor3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        Me.LCIColor3.Size = New System.Drawing.Size(54, 26)
        Me.LCIColor3.Text = "LayoutControlItem6"
        Me.LCIColor3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIColor3.TextVisible = False
        '
        'LCIKind1
        '
        Me.LCIKind1.Control = Me.Kind1
        Me.LCIKind1.Location = New System.Drawing.Point(302, 22)
        Me.LCIKind1.MinSize = New System.Drawing.Size(64, 1)
        Me.LCIKind1.Name = "LCIKind1"
        Me.LCIKind1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIKind1.Size = New System.Drawing.Size(64, 40)
        Me.LCIKind1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIKind1.Text = " Shape"
        Me.LCIKind1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIKind1.TextSize = New System.Drawing.Size(31, 12)
        '
        'LCIKind2
        '
        Me.LCIKind2.Control = Me.Kind2
        Me.LCIKind2.CustomizationFormText = "LCIKind1"
        Me.LCIKind2.Location = New System.Drawing.Point(302, 62)
        Me.LCIKind2.Name = "LCIKind2"
        Me.LCIKind2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIKind2.Size = New System.Drawing.Size(64, 26)
        Me.LCIKind2.Text = "LCIKind1"
        Me.LCIKind2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIKind2.TextVisible = False
        '
        'LCIKind3
        '
        Me.LCIKind3.Control = Me.Kind3
        Me.LCIKind3.CustomizationFormText = "LCIKind1"
        Me.LCIKind3.Location = New System.Drawing.Point(302, 88)
        Me.LCIKind3.Name = "LCIKind3"
        Me.LCIKind3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIKind3.Size = New System.Drawing.Size(64, 26)
        Me.LCIKind3.Text = "LCIKind1"
        Me.LCIKind3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIKind3.TextVisible = False
        '
        'LCIMarker
        '
        Me.LCIMarker.Control = Me.LabelControl9
        Me.LCIMarker.CustomizationFormText = "LayoutControlItem9"
        Me.LCIMarker.Location = New System.Drawing.Point(0, 0)
        Me.LCIMarker.MaxSize = New System.Drawing.Size(234, 22)
        Me.LCIMarker.MinSize = New System.Drawing.Size(200, 22)
        Me.LCIMarker.Name = "LCIMarker"
        Me.LCIMarker.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LCIMarker.Size = New System.Drawing.Size(432, 22)
        Me.LCIMarker.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMarker.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMarker.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.MarginButton
        Me.LayoutControlItem1.Location = New System.Drawing.Point(366, 22)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(66, 92)
        Me.LayoutControlItem1.Text = " "
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(31, 12)
        '
        'InterferenceMarker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(438, 120)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "InterferenceMarker"
        Me.Text = "InterferenceMarker"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Kind1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Color1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Color2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Color3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kind2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kind3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMarker1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMarker2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMarker3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIKind1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIKind2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIKind3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMarker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents X1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIX1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Y1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIY1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Label1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCILabel1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MarkerBtn1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCIMarker1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents X2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Y2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents X3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Y3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MarkerBtn3 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCIX2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIY2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILabel2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMarker2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIX3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIY3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILabel3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMarker3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Color1 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents LCIColor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Kind1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Color2 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents Color3 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents LCIColor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIColor3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIKind1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Kind2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Kind3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIKind2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIKind3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIMarker As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MarkerBtn2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents MarginButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
