<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VcmAcmForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VcmAcmForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.WarningLabel = New DevExpress.XtraEditors.LabelControl()
        Me.Angle1 = New DevExpress.XtraEditors.TextEdit()
        Me.Gain1 = New DevExpress.XtraEditors.TextEdit()
        Me.Angle2 = New DevExpress.XtraEditors.TextEdit()
        Me.Gain2 = New DevExpress.XtraEditors.TextEdit()
        Me.Angle3 = New DevExpress.XtraEditors.TextEdit()
        Me.Gain3 = New DevExpress.XtraEditors.TextEdit()
        Me.Angle4 = New DevExpress.XtraEditors.TextEdit()
        Me.Gain4 = New DevExpress.XtraEditors.TextEdit()
        Me.Angle5 = New DevExpress.XtraEditors.TextEdit()
        Me.Gain5 = New DevExpress.XtraEditors.TextEdit()
        Me.Angle6 = New DevExpress.XtraEditors.TextEdit()
        Me.Gain6 = New DevExpress.XtraEditors.TextEdit()
        Me.Angle7 = New DevExpress.XtraEditors.TextEdit()
        Me.Gain7 = New DevExpress.XtraEditors.TextEdit()
        Me.Angle8 = New DevExpress.XtraEditors.TextEdit()
        Me.Gain8 = New DevExpress.XtraEditors.TextEdit()
        Me.Angle9 = New DevExpress.XtraEditors.TextEdit()
        Me.Gain9 = New DevExpress.XtraEditors.TextEdit()
        Me.Angle10 = New DevExpress.XtraEditors.TextEdit()
        Me.Gain10 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.AcceptData = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGParameters = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIAngle1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGain1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAngle2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGain2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAngle3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGain3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAngle4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGain4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAngle5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGain5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAngle6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGain6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAngle7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGain7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAngle8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGain8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAngle9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGain9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAngle10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGain10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAcceptData = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Angle1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gain1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Angle2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gain2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Angle3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gain3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Angle4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gain4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Angle5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gain5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Angle6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gain6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Angle7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gain7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Angle8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gain8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Angle9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gain9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Angle10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gain10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGParameters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGain1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGain2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGain3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGain4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGain5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGain6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGain7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGain8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGain9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGain10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAcceptData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.WarningLabel)
        Me.LayoutControl1.Controls.Add(Me.Angle1)
        Me.LayoutControl1.Controls.Add(Me.Gain1)
        Me.LayoutControl1.Controls.Add(Me.Angle2)
        Me.LayoutControl1.Controls.Add(Me.Gain2)
        Me.LayoutControl1.Controls.Add(Me.Angle3)
        Me.LayoutControl1.Controls.Add(Me.Gain3)
        Me.LayoutControl1.Controls.Add(Me.Angle4)
        Me.LayoutControl1.Controls.Add(Me.Gain4)
        Me.LayoutControl1.Controls.Add(Me.Angle5)
        Me.LayoutControl1.Controls.Add(Me.Gain5)
        Me.LayoutControl1.Controls.Add(Me.Angle6)
        Me.LayoutControl1.Controls.Add(Me.Gain6)
        Me.LayoutControl1.Controls.Add(Me.Angle7)
        Me.LayoutControl1.Controls.Add(Me.Gain7)
        Me.LayoutControl1.Controls.Add(Me.Angle8)
        Me.LayoutControl1.Controls.Add(Me.Gain8)
        Me.LayoutControl1.Controls.Add(Me.Angle9)
        Me.LayoutControl1.Controls.Add(Me.Gain9)
        Me.LayoutControl1.Controls.Add(Me.Angle10)
        Me.LayoutControl1.Controls.Add(Me.Gain10)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.AcceptData)
        Me.LayoutControl1.Controls.Add(Me.CancelButton)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(228, 328)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'WarningLabel
        '
        Me.WarningLabel.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.WarningLabel.Appearance.Options.UseForeColor = True
        Me.WarningLabel.Appearance.Options.UseTextOptions = True
        Me.WarningLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.WarningLabel.Location = New System.Drawing.Point(5, 268)
        Me.WarningLabel.MinimumSize = New System.Drawing.Size(218, 0)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Size = New System.Drawing.Size(218, 13)
        Me.WarningLabel.StyleController = Me.LayoutControl1
        Me.WarningLabel.TabIndex = 22
        Me.WarningLabel.Text = " "
        '
        'Angle1
        '
        Me.Angle1.EditValue = 0.0R
        Me.Angle1.Location = New System.Drawing.Point(5, 28)
        Me.Angle1.Name = "Angle1"
        Me.Angle1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Angle1.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Angle1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle1.Properties.Appearance.Options.UseBackColor = True
        Me.Angle1.Properties.Appearance.Options.UseBorderColor = True
        Me.Angle1.Properties.Appearance.Options.UseTextOptions = True
        Me.Angle1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Angle1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Angle1.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Angle1.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Angle1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Angle1.Size = New System.Drawing.Size(107, 20)
        Me.Angle1.StyleController = Me.LayoutControl1
        Me.Angle1.TabIndex = 16
        '
        'Gain1
        '
        Me.Gain1.EditValue = 0.0R
        Me.Gain1.Location = New System.Drawing.Point(116, 28)
        Me.Gain1.Name = "Gain1"
        Me.Gain1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Gain1.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Gain1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain1.Properties.Appearance.Options.UseBackColor = True
        Me.Gain1.Properties.Appearance.Options.UseBorderColor = True
        Me.Gain1.Properties.Appearance.Options.UseTextOptions = True
        Me.Gain1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Gain1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Gain1.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Gain1.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Gain1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Gain1.Size = New System.Drawing.Size(107, 20)
        Me.Gain1.StyleController = Me.LayoutControl1
        Me.Gain1.TabIndex = 16
        '
        'Angle2
        '
        Me.Angle2.EditValue = 0.0R
        Me.Angle2.Location = New System.Drawing.Point(5, 52)
        Me.Angle2.Name = "Angle2"
        Me.Angle2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Angle2.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Angle2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle2.Properties.Appearance.Options.UseBackColor = True
        Me.Angle2.Properties.Appearance.Options.UseBorderColor = True
        Me.Angle2.Properties.Appearance.Options.UseTextOptions = True
        Me.Angle2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Angle2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Angle2.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Angle2.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Angle2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Angle2.Size = New System.Drawing.Size(107, 20)
        Me.Angle2.StyleController = Me.LayoutControl1
        Me.Angle2.TabIndex = 16
        '
        'Gain2
        '
        Me.Gain2.EditValue = 0.0R
        Me.Gain2.Location = New System.Drawing.Point(116, 52)
        Me.Gain2.Name = "Gain2"
        Me.Gain2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Gain2.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Gain2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain2.Properties.Appearance.Options.UseBackColor = True
        Me.Gain2.Properties.Appearance.Options.UseBorderColor = True
        Me.Gain2.Properties.Appearance.Options.UseTextOptions = True
        Me.Gain2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Gain2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Gain2.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Gain2.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Gain2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Gain2.Size = New System.Drawing.Size(107, 20)
        Me.Gain2.StyleController = Me.LayoutControl1
        Me.Gain2.TabIndex = 16
        '
        'Angle3
        '
        Me.Angle3.EditValue = 0.0R
        Me.Angle3.Location = New System.Drawing.Point(5, 76)
        Me.Angle3.Name = "Angle3"
        Me.Angle3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Angle3.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Angle3.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle3.Properties.Appearance.Options.UseBackColor = True
        Me.Angle3.Properties.Appearance.Options.UseBorderColor = True
        Me.Angle3.Properties.Appearance.Options.UseTextOptions = True
        Me.Angle3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Angle3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Angle3.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Angle3.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Angle3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Angle3.Size = New System.Drawing.Size(107, 20)
        Me.Angle3.StyleController = Me.LayoutControl1
        Me.Angle3.TabIndex = 16
        '
        'Gain3
        '
        Me.Gain3.EditValue = 0.0R
        Me.Gain3.Location = New System.Drawing.Point(116, 76)
        Me.Gain3.Name = "Gain3"
        Me.Gain3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Gain3.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Gain3.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain3.Properties.Appearance.Options.UseBackColor = True
        Me.Gain3.Properties.Appearance.Options.UseBorderColor = True
        Me.Gain3.Properties.Appearance.Options.UseTextOptions = True
        Me.Gain3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Gain3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Gain3.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Gain3.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Gain3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Gain3.Size = New System.Drawing.Size(107, 20)
        Me.Gain3.StyleController = Me.LayoutControl1
        Me.Gain3.TabIndex = 16
        '
        'Angle4
        '
        Me.Angle4.EditValue = 0.0R
        Me.Angle4.Location = New System.Drawing.Point(5, 100)
        Me.Angle4.Name = "Angle4"
        Me.Angle4.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Angle4.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Angle4.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle4.Properties.Appearance.Options.UseBackColor = True
        Me.Angle4.Properties.Appearance.Options.UseBorderColor = True
        Me.Angle4.Properties.Appearance.Options.UseTextOptions = True
        Me.Angle4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Angle4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Angle4.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Angle4.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Angle4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Angle4.Size = New System.Drawing.Size(107, 20)
        Me.Angle4.StyleController = Me.LayoutControl1
        Me.Angle4.TabIndex = 16
        '
        'Gain4
        '
        Me.Gain4.EditValue = 0.0R
        Me.Gain4.Location = New System.Drawing.Point(116, 100)
        Me.Gain4.Name = "Gain4"
        Me.Gain4.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Gain4.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Gain4.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain4.Properties.Appearance.Options.UseBackColor = True
        Me.Gain4.Properties.Appearance.Options.UseBorderColor = True
        Me.Gain4.Properties.Appearance.Options.UseTextOptions = True
        Me.Gain4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Gain4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Gain4.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Gain4.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Gain4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Gain4.Size = New System.Drawing.Size(107, 20)
        Me.Gain4.StyleController = Me.LayoutControl1
        Me.Gain4.TabIndex = 16
        '
        'Angle5
        '
        Me.Angle5.EditValue = 0.0R
        Me.Angle5.Location = New System.Drawing.Point(5, 124)
        Me.Angle5.Name = "Angle5"
        Me.Angle5.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Angle5.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Angle5.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle5.Properties.Appearance.Options.UseBackColor = True
        Me.Angle5.Properties.Appearance.Options.UseBorderColor = True
        Me.Angle5.Properties.Appearance.Options.UseTextOptions = True
        Me.Angle5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Angle5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Angle5.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Angle5.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Angle5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Angle5.Size = New System.Drawing.Size(107, 20)
        Me.Angle5.StyleController = Me.LayoutControl1
        Me.Angle5.TabIndex = 16
        '
        'Gain5
        '
        Me.Gain5.EditValue = 0.0R
        Me.Gain5.Location = New System.Drawing.Point(116, 124)
        Me.Gain5.Name = "Gain5"
        Me.Gain5.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Gain5.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Gain5.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain5.Properties.Appearance.Options.UseBackColor = True
        Me.Gain5.Properties.Appearance.Options.UseBorderColor = True
        Me.Gain5.Properties.Appearance.Options.UseTextOptions = True
        Me.Gain5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Gain5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Gain5.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Gain5.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Gain5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Gain5.Size = New System.Drawing.Size(107, 20)
        Me.Gain5.StyleController = Me.LayoutControl1
        Me.Gain5.TabIndex = 16
        '
        'Angle6
        '
        Me.Angle6.EditValue = 0.0R
        Me.Angle6.Location = New System.Drawing.Point(5, 148)
        Me.Angle6.Name = "Angle6"
        Me.Angle6.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Angle6.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Angle6.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle6.Properties.Appearance.Options.UseBackColor = True
        Me.Angle6.Properties.Appearance.Options.UseBorderColor = True
        Me.Angle6.Properties.Appearance.Options.UseTextOptions = True
        Me.Angle6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Angle6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Angle6.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Angle6.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Angle6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Angle6.Size = New System.Drawing.Size(107, 20)
        Me.Angle6.StyleController = Me.LayoutControl1
        Me.Angle6.TabIndex = 16
        '
        'Gain6
        '
        Me.Gain6.EditValue = 0.0R
        Me.Gain6.Location = New System.Drawing.Point(116, 148)
        Me.Gain6.Name = "Gain6"
        Me.Gain6.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Gain6.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Gain6.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain6.Properties.Appearance.Options.UseBackColor = True
        Me.Gain6.Properties.Appearance.Options.UseBorderColor = True
        Me.Gain6.Properties.Appearance.Options.UseTextOptions = True
        Me.Gain6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Gain6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Gain6.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Gain6.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Gain6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Gain6.Size = New System.Drawing.Size(107, 20)
        Me.Gain6.StyleController = Me.LayoutControl1
        Me.Gain6.TabIndex = 16
        '
        'Angle7
        '
        Me.Angle7.EditValue = 0.0R
        Me.Angle7.Location = New System.Drawing.Point(5, 172)
        Me.Angle7.Name = "Angle7"
        Me.Angle7.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Angle7.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Angle7.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle7.Properties.Appearance.Options.UseBackColor = True
        Me.Angle7.Properties.Appearance.Options.UseBorderColor = True
        Me.Angle7.Properties.Appearance.Options.UseTextOptions = True
        Me.Angle7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Angle7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Angle7.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Angle7.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Angle7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Angle7.Size = New System.Drawing.Size(107, 20)
        Me.Angle7.StyleController = Me.LayoutControl1
        Me.Angle7.TabIndex = 16
        '
        'Gain7
        '
        Me.Gain7.EditValue = 0.0R
        Me.Gain7.Location = New System.Drawing.Point(116, 172)
        Me.Gain7.Name = "Gain7"
        Me.Gain7.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Gain7.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Gain7.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain7.Properties.Appearance.Options.UseBackColor = True
        Me.Gain7.Properties.Appearance.Options.UseBorderColor = True
        Me.Gain7.Properties.Appearance.Options.UseTextOptions = True
        Me.Gain7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Gain7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Gain7.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Gain7.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Gain7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Gain7.Size = New System.Drawing.Size(107, 20)
        Me.Gain7.StyleController = Me.LayoutControl1
        Me.Gain7.TabIndex = 16
        '
        'Angle8
        '
        Me.Angle8.EditValue = 0.0R
        Me.Angle8.Location = New System.Drawing.Point(5, 196)
        Me.Angle8.Name = "Angle8"
        Me.Angle8.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Angle8.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Angle8.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle8.Properties.Appearance.Options.UseBackColor = True
        Me.Angle8.Properties.Appearance.Options.UseBorderColor = True
        Me.Angle8.Properties.Appearance.Options.UseTextOptions = True
        Me.Angle8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Angle8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Angle8.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle8.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Angle8.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Angle8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Angle8.Size = New System.Drawing.Size(107, 20)
        Me.Angle8.StyleController = Me.LayoutControl1
        Me.Angle8.TabIndex = 16
        '
        'Gain8
        '
        Me.Gain8.EditValue = 0.0R
        Me.Gain8.Location = New System.Drawing.Point(116, 196)
        Me.Gain8.Name = "Gain8"
        Me.Gain8.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Gain8.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Gain8.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain8.Properties.Appearance.Options.UseBackColor = True
        Me.Gain8.Properties.Appearance.Options.UseBorderColor = True
        Me.Gain8.Properties.Appearance.Options.UseTextOptions = True
        Me.Gain8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Gain8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Gain8.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain8.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Gain8.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Gain8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Gain8.Size = New System.Drawing.Size(107, 20)
        Me.Gain8.StyleController = Me.LayoutControl1
        Me.Gain8.TabIndex = 16
        '
        'Angle9
        '
        Me.Angle9.EditValue = 0.0R
        Me.Angle9.Location = New System.Drawing.Point(5, 220)
        Me.Angle9.Name = "Angle9"
        Me.Angle9.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Angle9.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Angle9.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle9.Properties.Appearance.Options.UseBackColor = True
        Me.Angle9.Properties.Appearance.Options.UseBorderColor = True
        Me.Angle9.Properties.Appearance.Options.UseTextOptions = True
        Me.Angle9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Angle9.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Angle9.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle9.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Angle9.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Angle9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Angle9.Size = New System.Drawing.Size(107, 20)
        Me.Angle9.StyleController = Me.LayoutControl1
        Me.Angle9.TabIndex = 16
        '
        'Gain9
        '
        Me.Gain9.EditValue = 0.0R
        Me.Gain9.Location = New System.Drawing.Point(116, 220)
        Me.Gain9.Name = "Gain9"
        Me.Gain9.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Gain9.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Gain9.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain9.Properties.Appearance.Options.UseBackColor = True
        Me.Gain9.Properties.Appearance.Options.UseBorderColor = True
        Me.Gain9.Properties.Appearance.Options.UseTextOptions = True
        Me.Gain9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Gain9.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Gain9.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain9.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Gain9.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Gain9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Gain9.Size = New System.Drawing.Size(107, 20)
        Me.Gain9.StyleController = Me.LayoutControl1
        Me.Gain9.TabIndex = 16
        '
        'Angle10
        '
        Me.Angle10.EditValue = 0.0R
        Me.Angle10.Location = New System.Drawing.Point(5, 244)
        Me.Angle10.Name = "Angle10"
        Me.Angle10.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Angle10.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Angle10.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle10.Properties.Appearance.Options.UseBackColor = True
        Me.Angle10.Properties.Appearance.Options.UseBorderColor = True
        Me.Angle10.Properties.Appearance.Options.UseTextOptions = True
        Me.Angle10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Angle10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Angle10.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Angle10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Angle10.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Angle10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Angle10.Size = New System.Drawing.Size(107, 20)
        Me.Angle10.StyleController = Me.LayoutControl1
        Me.Angle10.TabIndex = 16
        '
        'Gain10
        '
        Me.Gain10.EditValue = 0.0R
        Me.Gain10.Location = New System.Drawing.Point(116, 244)
        Me.Gain10.Name = "Gain10"
        Me.Gain10.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Gain10.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Gain10.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain10.Properties.Appearance.Options.UseBackColor = True
        Me.Gain10.Properties.Appearance.Options.UseBorderColor = True
        Me.Gain10.Properties.Appearance.Options.UseTextOptions = True
        Me.Gain10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Gain10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Gain10.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Gain10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Gain10.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Gain10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Gain10.Size = New System.Drawing.Size(107, 20)
        Me.Gain10.StyleController = Me.LayoutControl1
        Me.Gain10.TabIndex = 16
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(100, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 17
        Me.LabelControl1.Text = "Angle [deg]"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Location = New System.Drawing.Point(118, 8)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(100, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 18
        Me.LabelControl2.Text = "Gain [dB]"
        '
        'AcceptData
        '
        Me.AcceptData.AllowFocus = False
        Me.AcceptData.Appearance.BackColor = System.Drawing.Color.ForestGreen
        Me.AcceptData.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.AcceptData.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptData.Appearance.ForeColor = System.Drawing.Color.White
        Me.AcceptData.Appearance.Options.UseBackColor = True
        Me.AcceptData.Appearance.Options.UseBorderColor = True
        Me.AcceptData.Appearance.Options.UseFont = True
        Me.AcceptData.Appearance.Options.UseForeColor = True
        Me.AcceptData.AppearanceHovered.BackColor = System.Drawing.Color.DarkGreen
        Me.AcceptData.AppearanceHovered.Options.UseBackColor = True
        Me.AcceptData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AcceptData.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AcceptData.ImageOptions.Image = CType(resources.GetObject("AcceptData.ImageOptions.Image"), System.Drawing.Image)
        Me.AcceptData.Location = New System.Drawing.Point(5, 285)
        Me.AcceptData.Name = "AcceptData"
        Me.AcceptData.Size = New System.Drawing.Size(107, 38)
        Me.AcceptData.StyleController = Me.LayoutControl1
        Me.AcceptData.TabIndex = 21
        Me.AcceptData.Text = "ACCEPT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DATA"
        '
        'CancelButton
        '
        Me.CancelButton.AllowFocus = False
        Me.CancelButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CancelButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CancelButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CancelButton.Appearance.Options.UseBackColor = True
        Me.CancelButton.Appearance.Options.UseBorderColor = True
        Me.CancelButton.Appearance.Options.UseFont = True
        Me.CancelButton.Appearance.Options.UseForeColor = True
        Me.CancelButton.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.CancelButton.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CancelButton.AppearanceHovered.Options.UseBackColor = True
        Me.CancelButton.AppearanceHovered.Options.UseBorderColor = True
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CancelButton.ImageOptions.Image = CType(resources.GetObject("CancelButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(116, 285)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(107, 38)
        Me.CancelButton.StyleController = Me.LayoutControl1
        Me.CancelButton.TabIndex = 21
        Me.CancelButton.Text = "CANCEL"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGParameters})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(228, 328)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGParameters
        '
        Me.LCGParameters.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGParameters.AppearanceGroup.Options.UseBackColor = True
        Me.LCGParameters.CustomizationFormText = "User Defined Antenna Parameters"
        Me.LCGParameters.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIAngle1, Me.LCIGain1, Me.LCIAngle2, Me.LCIGain2, Me.LCIAngle3, Me.LCIGain3, Me.LCIAngle4, Me.LCIGain4, Me.LCIAngle5, Me.LCIGain5, Me.LCIAngle6, Me.LCIGain6, Me.LCIAngle7, Me.LCIGain7, Me.LCIAngle8, Me.LCIGain8, Me.LCIAngle9, Me.LCIGain9, Me.LCIAngle10, Me.LCIGain10, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LCIAcceptData, Me.LayoutControlItem1, Me.LayoutControlItem4})
        Me.LCGParameters.Location = New System.Drawing.Point(0, 0)
        Me.LCGParameters.Name = "LCGParameters"
        Me.LCGParameters.OptionsItemText.TextToControlDistance = 5
        Me.LCGParameters.Size = New System.Drawing.Size(228, 328)
        Me.LCGParameters.Text = "User Defined Antenna Parameters"
        Me.LCGParameters.TextVisible = False
        '
        'LCIAngle1
        '
        Me.LCIAngle1.Control = Me.Angle1
        Me.LCIAngle1.CustomizationFormText = "Longitude [deg]"
        Me.LCIAngle1.Location = New System.Drawing.Point(0, 23)
        Me.LCIAngle1.Name = "LCIAngle1"
        Me.LCIAngle1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAngle1.Size = New System.Drawing.Size(111, 24)
        Me.LCIAngle1.Text = "Angle 1"
        Me.LCIAngle1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAngle1.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAngle1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngle1.TextToControlDistance = 0
        Me.LCIAngle1.TextVisible = False
        '
        'LCIGain1
        '
        Me.LCIGain1.Control = Me.Gain1
        Me.LCIGain1.CustomizationFormText = "Longitude [deg]"
        Me.LCIGain1.Location = New System.Drawing.Point(111, 23)
        Me.LCIGain1.Name = "LCIGain1"
        Me.LCIGain1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGain1.Size = New System.Drawing.Size(111, 24)
        Me.LCIGain1.Text = "Gain 1"
        Me.LCIGain1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIGain1.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIGain1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGain1.TextToControlDistance = 0
        Me.LCIGain1.TextVisible = False
        '
        'LCIAngle2
        '
        Me.LCIAngle2.Control = Me.Angle2
        Me.LCIAngle2.CustomizationFormText = "Longitude [deg]"
        Me.LCIAngle2.Location = New System.Drawing.Point(0, 47)
        Me.LCIAngle2.Name = "LCIAngle2"
        Me.LCIAngle2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAngle2.Size = New System.Drawing.Size(111, 24)
        Me.LCIAngle2.Text = "Angle 2"
        Me.LCIAngle2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAngle2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAngle2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngle2.TextToControlDistance = 0
        Me.LCIAngle2.TextVisible = False
        '
        'LCIGain2
        '
        Me.LCIGain2.Control = Me.Gain2
        Me.LCIGain2.CustomizationFormText = "Longitude [deg]"
        Me.LCIGain2.Location = New System.Drawing.Point(111, 47)
        Me.LCIGain2.Name = "LCIGain2"
        Me.LCIGain2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGain2.Size = New System.Drawing.Size(111, 24)
        Me.LCIGain2.Text = "Gain 2"
        Me.LCIGain2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIGain2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIGain2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGain2.TextToControlDistance = 0
        Me.LCIGain2.TextVisible = False
        '
        'LCIAngle3
        '
        Me.LCIAngle3.Control = Me.Angle3
        Me.LCIAngle3.CustomizationFormText = "Longitude [deg]"
        Me.LCIAngle3.Location = New System.Drawing.Point(0, 71)
        Me.LCIAngle3.Name = "LCIAngle3"
        Me.LCIAngle3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAngle3.Size = New System.Drawing.Size(111, 24)
        Me.LCIAngle3.Text = "Angle 3"
        Me.LCIAngle3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAngle3.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAngle3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngle3.TextToControlDistance = 0
        Me.LCIAngle3.TextVisible = False
        '
        'LCIGain3
        '
        Me.LCIGain3.Control = Me.Gain3
        Me.LCIGain3.CustomizationFormText = "Longitude [deg]"
        Me.LCIGain3.Location = New System.Drawing.Point(111, 71)
        Me.LCIGain3.Name = "LCIGain3"
        Me.LCIGain3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGain3.Size = New System.Drawing.Size(111, 24)
        Me.LCIGain3.Text = "Gain 3"
        Me.LCIGain3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIGain3.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIGain3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGain3.TextToControlDistance = 0
        Me.LCIGain3.TextVisible = False
        '
        'LCIAngle4
        '
        Me.LCIAngle4.Control = Me.Angle4
        Me.LCIAngle4.CustomizationFormText = "Longitude [deg]"
        Me.LCIAngle4.Location = New System.Drawing.Point(0, 95)
        Me.LCIAngle4.Name = "LCIAngle4"
        Me.LCIAngle4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAngle4.Size = New System.Drawing.Size(111, 24)
        Me.LCIAngle4.Text = "Angle 4"
        Me.LCIAngle4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAngle4.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAngle4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngle4.TextToControlDistance = 0
        Me.LCIAngle4.TextVisible = False
        '
        'LCIGain4
        '
        Me.LCIGain4.Control = Me.Gain4
        Me.LCIGain4.CustomizationFormText = "Longitude [deg]"
        Me.LCIGain4.Location = New System.Drawing.Point(111, 95)
        Me.LCIGain4.Name = "LCIGain4"
        Me.LCIGain4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGain4.Size = New System.Drawing.Size(111, 24)
        Me.LCIGain4.Text = "Gain 4"
        Me.LCIGain4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIGain4.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIGain4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGain4.TextToControlDistance = 0
        Me.LCIGain4.TextVisible = False
        '
        'LCIAngle5
        '
        Me.LCIAngle5.Control = Me.Angle5
        Me.LCIAngle5.CustomizationFormText = "Longitude [deg]"
        Me.LCIAngle5.Location = New System.Drawing.Point(0, 119)
        Me.LCIAngle5.Name = "LCIAngle5"
        Me.LCIAngle5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAngle5.Size = New System.Drawing.Size(111, 24)
        Me.LCIAngle5.Text = "Angle 5"
        Me.LCIAngle5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAngle5.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAngle5.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngle5.TextToControlDistance = 0
        Me.LCIAngle5.TextVisible = False
        '
        'LCIGain5
        '
        Me.LCIGain5.Control = Me.Gain5
        Me.LCIGain5.CustomizationFormText = "Longitude [deg]"
        Me.LCIGain5.Location = New System.Drawing.Point(111, 119)
        Me.LCIGain5.Name = "LCIGain5"
        Me.LCIGain5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGain5.Size = New System.Drawing.Size(111, 24)
        Me.LCIGain5.Text = "Gain 5"
        Me.LCIGain5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIGain5.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIGain5.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGain5.TextToControlDistance = 0
        Me.LCIGain5.TextVisible = False
        '
        'LCIAngle6
        '
        Me.LCIAngle6.Control = Me.Angle6
        Me.LCIAngle6.CustomizationFormText = "Longitude [deg]"
        Me.LCIAngle6.Location = New System.Drawing.Point(0, 143)
        Me.LCIAngle6.Name = "LCIAngle6"
        Me.LCIAngle6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAngle6.Size = New System.Drawing.Size(111, 24)
        Me.LCIAngle6.Text = "Angle 6"
        Me.LCIAngle6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAngle6.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAngle6.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngle6.TextToControlDistance = 0
        Me.LCIAngle6.TextVisible = False
        '
        'LCIGain6
        '
        Me.LCIGain6.Control = Me.Gain6
        Me.LCIGain6.CustomizationFormText = "Longitude [deg]"
        Me.LCIGain6.Location = New System.Drawing.Point(111, 143)
        Me.LCIGain6.Name = "LCIGain6"
        Me.LCIGain6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGain6.Size = New System.Drawing.Size(111, 24)
        Me.LCIGain6.Text = "Gain 6"
        Me.LCIGain6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIGain6.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIGain6.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGain6.TextToControlDistance = 0
        Me.LCIGain6.TextVisible = False
        '
        'LCIAngle7
        '
        Me.LCIAngle7.Control = Me.Angle7
        Me.LCIAngle7.CustomizationFormText = "Longitude [deg]"
        Me.LCIAngle7.Location = New System.Drawing.Point(0, 167)
        Me.LCIAngle7.Name = "LCIAngle7"
        Me.LCIAngle7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAngle7.Size = New System.Drawing.Size(111, 24)
        Me.LCIAngle7.Text = "Angle 7"
        Me.LCIAngle7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAngle7.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAngle7.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngle7.TextToControlDistance = 0
        Me.LCIAngle7.TextVisible = False
        '
        'LCIGain7
        '
        Me.LCIGain7.Control = Me.Gain7
        Me.LCIGain7.CustomizationFormText = "Longitude [deg]"
        Me.LCIGain7.Location = New System.Drawing.Point(111, 167)
        Me.LCIGain7.Name = "LCIGain7"
        Me.LCIGain7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGain7.Size = New System.Drawing.Size(111, 24)
        Me.LCIGain7.Text = "Gain 7"
        Me.LCIGain7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIGain7.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIGain7.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGain7.TextToControlDistance = 0
        Me.LCIGain7.TextVisible = False
        '
        'LCIAngle8
        '
        Me.LCIAngle8.Control = Me.Angle8
        Me.LCIAngle8.CustomizationFormText = "Longitude [deg]"
        Me.LCIAngle8.Location = New System.Drawing.Point(0, 191)
        Me.LCIAngle8.Name = "LCIAngle8"
        Me.LCIAngle8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAngle8.Size = New System.Drawing.Size(111, 24)
        Me.LCIAngle8.Text = "Angle 8"
        Me.LCIAngle8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAngle8.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAngle8.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngle8.TextToControlDistance = 0
        Me.LCIAngle8.TextVisible = False
        '
        'LCIGain8
        '
        Me.LCIGain8.Control = Me.Gain8
        Me.LCIGain8.CustomizationFormText = "Longitude [deg]"
        Me.LCIGain8.Location = New System.Drawing.Point(111, 191)
        Me.LCIGain8.Name = "LCIGain8"
        Me.LCIGain8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGain8.Size = New System.Drawing.Size(111, 24)
        Me.LCIGain8.Text = "Gain 8"
        Me.LCIGain8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIGain8.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIGain8.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGain8.TextToControlDistance = 0
        Me.LCIGain8.TextVisible = False
        '
        'LCIAngle9
        '
        Me.LCIAngle9.Control = Me.Angle9
        Me.LCIAngle9.CustomizationFormText = "Longitude [deg]"
        Me.LCIAngle9.Location = New System.Drawing.Point(0, 215)
        Me.LCIAngle9.Name = "LCIAngle9"
        Me.LCIAngle9.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAngle9.Size = New System.Drawing.Size(111, 24)
        Me.LCIAngle9.Text = "Angle 9"
        Me.LCIAngle9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAngle9.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAngle9.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngle9.TextToControlDistance = 0
        Me.LCIAngle9.TextVisible = False
        '
        'LCIGain9
        '
        Me.LCIGain9.Control = Me.Gain9
        Me.LCIGain9.CustomizationFormText = "Longitude [deg]"
        Me.LCIGain9.Location = New System.Drawing.Point(111, 215)
        Me.LCIGain9.Name = "LCIGain9"
        Me.LCIGain9.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGain9.Size = New System.Drawing.Size(111, 24)
        Me.LCIGain9.Text = "Gain 9"
        Me.LCIGain9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIGain9.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIGain9.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGain9.TextToControlDistance = 0
        Me.LCIGain9.TextVisible = False
        '
        'LCIAngle10
        '
        Me.LCIAngle10.Control = Me.Angle10
        Me.LCIAngle10.CustomizationFormText = "Longitude [deg]"
        Me.LCIAngle10.Location = New System.Drawing.Point(0, 239)
        Me.LCIAngle10.Name = "LCIAngle10"
        Me.LCIAngle10.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAngle10.Size = New System.Drawing.Size(111, 24)
        Me.LCIAngle10.Text = "Angle 10"
        Me.LCIAngle10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIAngle10.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIAngle10.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngle10.TextToControlDistance = 0
        Me.LCIAngle10.TextVisible = False
        '
        'LCIGain10
        '
        Me.LCIGain10.Control = Me.Gain10
        Me.LCIGain10.CustomizationFormText = "Longitude [deg]"
        Me.LCIGain10.Location = New System.Drawing.Point(111, 239)
        Me.LCIGain10.Name = "LCIGain10"
        Me.LCIGain10.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIGain10.Size = New System.Drawing.Size(111, 24)
        Me.LCIGain10.Text = "Gain 10"
        Me.LCIGain10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIGain10.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIGain10.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGain10.TextToControlDistance = 0
        Me.LCIGain10.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl1
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(110, 23)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl2
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(110, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(112, 23)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCIAcceptData
        '
        Me.LCIAcceptData.Control = Me.AcceptData
        Me.LCIAcceptData.CustomizationFormText = "LayoutControlItem6"
        Me.LCIAcceptData.Location = New System.Drawing.Point(0, 280)
        Me.LCIAcceptData.Name = "LCIAcceptData"
        Me.LCIAcceptData.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAcceptData.Size = New System.Drawing.Size(111, 42)
        Me.LCIAcceptData.Text = "LayoutControlItem6"
        Me.LCIAcceptData.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAcceptData.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.CancelButton
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(111, 280)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(111, 42)
        Me.LayoutControlItem1.Text = "LayoutControlItem6"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.WarningLabel
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 263)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(222, 17)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'VcmAcmForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(228, 328)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "VcmAcmForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "VcmAcm Settings"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Angle1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gain1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Angle2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gain2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Angle3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gain3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Angle4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gain4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Angle5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gain5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Angle6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gain6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Angle7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gain7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Angle8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gain8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Angle9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gain9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Angle10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gain10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGParameters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGain1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGain2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGain3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGain4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngle5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGain5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngle6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGain6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngle7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGain7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngle8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGain8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngle9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGain9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngle10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGain10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAcceptData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Angle1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Gain1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Angle2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Gain2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Angle3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Gain3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Angle4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Gain4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Angle5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Gain5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Angle6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Gain6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Angle7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Gain7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Angle8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Gain8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Angle9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Gain9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Angle10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Gain10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGParameters As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIAngle1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGain1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAngle2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGain2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAngle3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGain3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAngle4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGain4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAngle5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGain5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAngle6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGain6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAngle7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGain7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAngle8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGain8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAngle9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGain9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAngle10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGain10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AcceptData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIAcceptData As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents WarningLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
