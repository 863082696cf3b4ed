<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class InterferenceCriteriaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.AdditionalCriterion = New DevExpress.XtraEditors.CheckButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.HomeIo = New DevExpress.XtraEditors.TextEdit()
        Me.RefBW = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.IoProbability = New DevExpress.XtraEditors.TextEdit()
        Me.IoCritName = New DevExpress.XtraEditors.TextEdit()
        Me.HomeIo1 = New DevExpress.XtraEditors.TextEdit()
        Me.IoProbability1 = New DevExpress.XtraEditors.TextEdit()
        Me.IoCritName1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.OKButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCII1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIP1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCII2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRefBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCII0 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIP3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCII5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCISatDB3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomeIo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RefBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IoProbability.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IoCritName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomeIo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IoProbability1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IoCritName1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRefBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.AdditionalCriterion)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.HomeIo)
        Me.LayoutControl1.Controls.Add(Me.RefBW)
        Me.LayoutControl1.Controls.Add(Me.IoProbability)
        Me.LayoutControl1.Controls.Add(Me.IoCritName)
        Me.LayoutControl1.Controls.Add(Me.HomeIo1)
        Me.LayoutControl1.Controls.Add(Me.IoProbability1)
        Me.LayoutControl1.Controls.Add(Me.IoCritName1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl4)
        Me.LayoutControl1.Controls.Add(Me.OKButton)
        Me.LayoutControl1.Controls.Add(Me.CancelButton)
        Me.LayoutControl1.Controls.Add(Me.GridControl2)
        Me.LayoutControl1.Controls.Add(Me.LabelControl11)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(737, 930, 650, 400)
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(856, 701)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'AdditionalCriterion
        '
        Me.AdditionalCriterion.Appearance.BackColor = System.Drawing.Color.White
        Me.AdditionalCriterion.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AdditionalCriterion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AdditionalCriterion.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.AdditionalCriterion.Appearance.Options.UseBackColor = True
        Me.AdditionalCriterion.Appearance.Options.UseBorderColor = True
        Me.AdditionalCriterion.Appearance.Options.UseFont = True
        Me.AdditionalCriterion.Appearance.Options.UseForeColor = True
        Me.AdditionalCriterion.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.AdditionalCriterion.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.AdditionalCriterion.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AdditionalCriterion.AppearanceHovered.Options.UseBackColor = True
        Me.AdditionalCriterion.AppearanceHovered.Options.UseBorderColor = True
        Me.AdditionalCriterion.AppearanceHovered.Options.UseForeColor = True
        Me.AdditionalCriterion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AdditionalCriterion.Location = New System.Drawing.Point(5, 661)
        Me.AdditionalCriterion.MaximumSize = New System.Drawing.Size(101, 22)
        Me.AdditionalCriterion.MinimumSize = New System.Drawing.Size(101, 35)
        Me.AdditionalCriterion.Name = "AdditionalCriterion"
        Me.AdditionalCriterion.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdditionalCriterion.Size = New System.Drawing.Size(101, 35)
        Me.AdditionalCriterion.StyleController = Me.LayoutControl1
        Me.AdditionalCriterion.TabIndex = 48
        Me.AdditionalCriterion.Text = "ADDITIONAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CRITERION"
        '
        'GridControl1
        '
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Location = New System.Drawing.Point(5, 25)
        Me.GridControl1.LookAndFeel.SkinName = "Visual Studio 2013 Light"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.MaximumSize = New System.Drawing.Size(700, 128)
        Me.GridControl1.MinimumSize = New System.Drawing.Size(845, 250)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(845, 250)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.ActiveFilterEnabled = False
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.ViewCaption.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.ViewCaption.Options.UseBackColor = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.GridView1.DetailHeight = 284
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowGroupExpandAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowPartialGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowErrorPanel = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(705, 20)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(850, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(850, 20)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "INTERFERERS INTERFERENCE CRITERIA"
        '
        'HomeIo
        '
        Me.HomeIo.EditValue = -190.0!
        Me.HomeIo.Location = New System.Drawing.Point(110, 626)
        Me.HomeIo.MaximumSize = New System.Drawing.Size(101, 0)
        Me.HomeIo.MinimumSize = New System.Drawing.Size(101, 0)
        Me.HomeIo.Name = "HomeIo"
        Me.HomeIo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.HomeIo.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.HomeIo.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.HomeIo.Properties.Appearance.Options.UseBackColor = True
        Me.HomeIo.Properties.Appearance.Options.UseBorderColor = True
        Me.HomeIo.Properties.Appearance.Options.UseForeColor = True
        Me.HomeIo.Properties.Appearance.Options.UseTextOptions = True
        Me.HomeIo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.HomeIo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HomeIo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.HomeIo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.HomeIo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.HomeIo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.HomeIo.Size = New System.Drawing.Size(101, 20)
        Me.HomeIo.StyleController = Me.LayoutControl1
        Me.HomeIo.TabIndex = 20
        '
        'RefBW
        '
        Me.RefBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RefBW.EditValue = "1 kHz"
        Me.RefBW.Location = New System.Drawing.Point(5, 626)
        Me.RefBW.MaximumSize = New System.Drawing.Size(101, 0)
        Me.RefBW.MinimumSize = New System.Drawing.Size(101, 0)
        Me.RefBW.Name = "RefBW"
        Me.RefBW.Properties.AllowFocused = False
        Me.RefBW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RefBW.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RefBW.Properties.Appearance.Options.UseBackColor = True
        Me.RefBW.Properties.Appearance.Options.UseBorderColor = True
        Me.RefBW.Properties.Appearance.Options.UseTextOptions = True
        Me.RefBW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RefBW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.RefBW.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RefBW.Properties.DropDownRows = 5
        Me.RefBW.Properties.Items.AddRange(New Object() {"1 Hz", "1 kHz", "1 MHz", "10 MHz", "100 MHz"})
        Me.RefBW.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.RefBW.Size = New System.Drawing.Size(101, 20)
        Me.RefBW.StyleController = Me.LayoutControl1
        Me.RefBW.TabIndex = 46
        '
        'IoProbability
        '
        Me.IoProbability.EditValue = -190.0!
        Me.IoProbability.Location = New System.Drawing.Point(215, 626)
        Me.IoProbability.MaximumSize = New System.Drawing.Size(101, 0)
        Me.IoProbability.MinimumSize = New System.Drawing.Size(101, 0)
        Me.IoProbability.Name = "IoProbability"
        Me.IoProbability.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IoProbability.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoProbability.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IoProbability.Properties.Appearance.Options.UseBackColor = True
        Me.IoProbability.Properties.Appearance.Options.UseBorderColor = True
        Me.IoProbability.Properties.Appearance.Options.UseForeColor = True
        Me.IoProbability.Properties.Appearance.Options.UseTextOptions = True
        Me.IoProbability.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IoProbability.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.IoProbability.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.IoProbability.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.IoProbability.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.IoProbability.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.IoProbability.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.IoProbability.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IoProbability.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.IoProbability.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.IoProbability.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.IoProbability.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.IoProbability.Size = New System.Drawing.Size(101, 20)
        Me.IoProbability.StyleController = Me.LayoutControl1
        Me.IoProbability.TabIndex = 20
        '
        'IoCritName
        '
        Me.IoCritName.EditValue = -190.0!
        Me.IoCritName.Location = New System.Drawing.Point(320, 626)
        Me.IoCritName.MaximumSize = New System.Drawing.Size(121, 0)
        Me.IoCritName.MinimumSize = New System.Drawing.Size(246, 20)
        Me.IoCritName.Name = "IoCritName"
        Me.IoCritName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IoCritName.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoCritName.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IoCritName.Properties.Appearance.Options.UseBackColor = True
        Me.IoCritName.Properties.Appearance.Options.UseBorderColor = True
        Me.IoCritName.Properties.Appearance.Options.UseForeColor = True
        Me.IoCritName.Properties.Appearance.Options.UseTextOptions = True
        Me.IoCritName.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IoCritName.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.IoCritName.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.IoCritName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.IoCritName.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.IoCritName.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.IoCritName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.IoCritName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IoCritName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.IoCritName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.IoCritName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.IoCritName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.IoCritName.Size = New System.Drawing.Size(246, 20)
        Me.IoCritName.StyleController = Me.LayoutControl1
        Me.IoCritName.TabIndex = 20
        '
        'HomeIo1
        '
        Me.HomeIo1.EditValue = -190.0!
        Me.HomeIo1.Location = New System.Drawing.Point(110, 676)
        Me.HomeIo1.MaximumSize = New System.Drawing.Size(101, 0)
        Me.HomeIo1.MinimumSize = New System.Drawing.Size(101, 0)
        Me.HomeIo1.Name = "HomeIo1"
        Me.HomeIo1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.HomeIo1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.HomeIo1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.HomeIo1.Properties.Appearance.Options.UseBackColor = True
        Me.HomeIo1.Properties.Appearance.Options.UseBorderColor = True
        Me.HomeIo1.Properties.Appearance.Options.UseForeColor = True
        Me.HomeIo1.Properties.Appearance.Options.UseTextOptions = True
        Me.HomeIo1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.HomeIo1.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.HomeIo1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.HomeIo1.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.HomeIo1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.HomeIo1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HomeIo1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.HomeIo1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.HomeIo1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.HomeIo1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.HomeIo1.Size = New System.Drawing.Size(101, 20)
        Me.HomeIo1.StyleController = Me.LayoutControl1
        Me.HomeIo1.TabIndex = 20
        '
        'IoProbability1
        '
        Me.IoProbability1.EditValue = -190.0!
        Me.IoProbability1.Location = New System.Drawing.Point(215, 676)
        Me.IoProbability1.MaximumSize = New System.Drawing.Size(101, 0)
        Me.IoProbability1.MinimumSize = New System.Drawing.Size(101, 0)
        Me.IoProbability1.Name = "IoProbability1"
        Me.IoProbability1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IoProbability1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoProbability1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IoProbability1.Properties.Appearance.Options.UseBackColor = True
        Me.IoProbability1.Properties.Appearance.Options.UseBorderColor = True
        Me.IoProbability1.Properties.Appearance.Options.UseForeColor = True
        Me.IoProbability1.Properties.Appearance.Options.UseTextOptions = True
        Me.IoProbability1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IoProbability1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.IoProbability1.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.IoProbability1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.IoProbability1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.IoProbability1.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.IoProbability1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.IoProbability1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IoProbability1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.IoProbability1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.IoProbability1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.IoProbability1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.IoProbability1.Size = New System.Drawing.Size(101, 20)
        Me.IoProbability1.StyleController = Me.LayoutControl1
        Me.IoProbability1.TabIndex = 20
        '
        'IoCritName1
        '
        Me.IoCritName1.EditValue = -190.0!
        Me.IoCritName1.Location = New System.Drawing.Point(320, 676)
        Me.IoCritName1.MaximumSize = New System.Drawing.Size(121, 0)
        Me.IoCritName1.MinimumSize = New System.Drawing.Size(246, 20)
        Me.IoCritName1.Name = "IoCritName1"
        Me.IoCritName1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IoCritName1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoCritName1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IoCritName1.Properties.Appearance.Options.UseBackColor = True
        Me.IoCritName1.Properties.Appearance.Options.UseBorderColor = True
        Me.IoCritName1.Properties.Appearance.Options.UseForeColor = True
        Me.IoCritName1.Properties.Appearance.Options.UseTextOptions = True
        Me.IoCritName1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IoCritName1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.IoCritName1.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.IoCritName1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.IoCritName1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.IoCritName1.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.IoCritName1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.IoCritName1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IoCritName1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.IoCritName1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.IoCritName1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.IoCritName1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.IoCritName1.Size = New System.Drawing.Size(246, 20)
        Me.IoCritName1.StyleController = Me.LayoutControl1
        Me.IoCritName1.TabIndex = 20
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl4.Location = New System.Drawing.Point(3, 587)
        Me.LabelControl4.MaximumSize = New System.Drawing.Size(100, 20)
        Me.LabelControl4.MinimumSize = New System.Drawing.Size(565, 20)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(565, 20)
        Me.LabelControl4.StyleController = Me.LayoutControl1
        Me.LabelControl4.TabIndex = 41
        Me.LabelControl4.Text = "INTERFERENCE CRITERIA"
        '
        'OKButton
        '
        Me.OKButton.AllowFocus = False
        Me.OKButton.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.OKButton.Appearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.OKButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.OKButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.OKButton.Appearance.Options.UseBackColor = True
        Me.OKButton.Appearance.Options.UseBorderColor = True
        Me.OKButton.Appearance.Options.UseFont = True
        Me.OKButton.Appearance.Options.UseForeColor = True
        Me.OKButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OKButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OKButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.OKButton.AppearanceHovered.Options.UseBackColor = True
        Me.OKButton.AppearanceHovered.Options.UseBorderColor = True
        Me.OKButton.AppearanceHovered.Options.UseForeColor = True
        Me.OKButton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.OKButton.AppearancePressed.Options.UseBorderColor = True
        Me.OKButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OKButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.OKButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.OKButton.Location = New System.Drawing.Point(573, 584)
        Me.OKButton.MaximumSize = New System.Drawing.Size(20, 71)
        Me.OKButton.MinimumSize = New System.Drawing.Size(281, 50)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(281, 54)
        Me.OKButton.StyleController = Me.LayoutControl1
        Me.OKButton.TabIndex = 40
        Me.OKButton.Text = "OK"
        Me.OKButton.ToolTip = "Open Satellite DB management window"
        '
        'CancelButton
        '
        Me.CancelButton.AllowFocus = False
        Me.CancelButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CancelButton.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.CancelButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.CancelButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CancelButton.Appearance.Options.UseBackColor = True
        Me.CancelButton.Appearance.Options.UseBorderColor = True
        Me.CancelButton.Appearance.Options.UseFont = True
        Me.CancelButton.Appearance.Options.UseForeColor = True
        Me.CancelButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CancelButton.AppearanceHovered.Options.UseBackColor = True
        Me.CancelButton.AppearanceHovered.Options.UseBorderColor = True
        Me.CancelButton.AppearanceHovered.Options.UseForeColor = True
        Me.CancelButton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.CancelButton.AppearancePressed.Options.UseBorderColor = True
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CancelButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CancelButton.Location = New System.Drawing.Point(573, 642)
        Me.CancelButton.MaximumSize = New System.Drawing.Size(20, 71)
        Me.CancelButton.MinimumSize = New System.Drawing.Size(281, 50)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(281, 57)
        Me.CancelButton.StyleController = Me.LayoutControl1
        Me.CancelButton.TabIndex = 40
        Me.CancelButton.Text = "ABORT"
        Me.CancelButton.ToolTip = "Open Satellite DB management window"
        '
        'GridControl2
        '
        Me.GridControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl2.Location = New System.Drawing.Point(5, 316)
        Me.GridControl2.LookAndFeel.SkinName = "Visual Studio 2013 Light"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl2.MaximumSize = New System.Drawing.Size(700, 128)
        Me.GridControl2.MinimumSize = New System.Drawing.Size(845, 250)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(845, 250)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.ActiveFilterEnabled = False
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.ViewCaption.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.ViewCaption.Options.UseBackColor = True
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.GridView2.DetailHeight = 284
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.AllowGroupExpandAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.AllowPartialGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsBehavior.ReadOnly = True
        Me.GridView2.OptionsCustomization.AllowColumnMoving = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsCustomization.AllowSort = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView2.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsView.ShowDetailButtons = False
        Me.GridView2.OptionsView.ShowErrorPanel = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl11.Location = New System.Drawing.Point(3, 294)
        Me.LabelControl11.MaximumSize = New System.Drawing.Size(705, 20)
        Me.LabelControl11.MinimumSize = New System.Drawing.Size(850, 20)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(850, 20)
        Me.LabelControl11.StyleController = Me.LayoutControl1
        Me.LabelControl11.TabIndex = 41
        Me.LabelControl11.Text = "VICTIM INTERFERENCE CRITERIA"
        '
        'Root
        '
        Me.Root.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.Root.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.Root.AppearanceGroup.Options.UseBackColor = True
        Me.Root.AppearanceGroup.Options.UseBorderColor = True
        Me.Root.AppearanceItemCaption.Options.UseTextOptions = True
        Me.Root.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup1, Me.LCISatDB3, Me.LCISatDB1, Me.LayoutControlGroup5, Me.EmptySpaceItem1, Me.EmptySpaceItem2})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(856, 701)
        Me.Root.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(856, 281)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GridControl1
        Me.LayoutControlItem3.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 3)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(850, 253)
        Me.LayoutControlItem3.Text = "LayoutControlItem7"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(850, 22)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCII1, Me.LCIP1, Me.LCII2, Me.EmptySpaceItem4, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LCIRefBW, Me.LCII0, Me.LCIP3, Me.LCII5, Me.EmptySpaceItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 582)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(571, 119)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCII1
        '
        Me.LCII1.Control = Me.HomeIo1
        Me.LCII1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCII1.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCII1.Location = New System.Drawing.Point(105, 74)
        Me.LCII1.MaxSize = New System.Drawing.Size(105, 39)
        Me.LCII1.MinSize = New System.Drawing.Size(105, 39)
        Me.LCII1.Name = "LCII1"
        Me.LCII1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCII1.Size = New System.Drawing.Size(105, 39)
        Me.LCII1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCII1.Text = "Io [dBW/kHz]"
        Me.LCII1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCII1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCII1.TextSize = New System.Drawing.Size(64, 13)
        Me.LCII1.TextToControlDistance = 2
        '
        'LCIP1
        '
        Me.LCIP1.Control = Me.IoProbability1
        Me.LCIP1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIP1.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCIP1.Location = New System.Drawing.Point(210, 74)
        Me.LCIP1.MaxSize = New System.Drawing.Size(105, 39)
        Me.LCIP1.MinSize = New System.Drawing.Size(105, 39)
        Me.LCIP1.Name = "LCIP1"
        Me.LCIP1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIP1.Size = New System.Drawing.Size(105, 39)
        Me.LCIP1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIP1.Text = "Probability [%]"
        Me.LCIP1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIP1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIP1.TextSize = New System.Drawing.Size(72, 13)
        Me.LCIP1.TextToControlDistance = 2
        '
        'LCII2
        '
        Me.LCII2.Control = Me.IoCritName1
        Me.LCII2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCII2.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCII2.Location = New System.Drawing.Point(315, 74)
        Me.LCII2.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCII2.MinSize = New System.Drawing.Size(125, 39)
        Me.LCII2.Name = "LCII2"
        Me.LCII2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCII2.Size = New System.Drawing.Size(250, 39)
        Me.LCII2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCII2.Text = "Criterion name"
        Me.LCII2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCII2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCII2.TextSize = New System.Drawing.Size(70, 13)
        Me.LCII2.TextToControlDistance = 2
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(0, 2)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(110, 2)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(565, 2)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.LabelControl4
        Me.LayoutControlItem7.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 2)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(565, 22)
        Me.LayoutControlItem7.Text = "LayoutControlItem1"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.AdditionalCriterion
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 74)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(105, 39)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LCIRefBW
        '
        Me.LCIRefBW.Control = Me.RefBW
        Me.LCIRefBW.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIRefBW.CustomizationFormText = "Ref. Bandwidth"
        Me.LCIRefBW.Location = New System.Drawing.Point(0, 24)
        Me.LCIRefBW.Name = "LCIRefBW"
        Me.LCIRefBW.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRefBW.Size = New System.Drawing.Size(105, 39)
        Me.LCIRefBW.Text = "Ref. Bandwidth"
        Me.LCIRefBW.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIRefBW.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRefBW.TextSize = New System.Drawing.Size(74, 13)
        Me.LCIRefBW.TextToControlDistance = 2
        '
        'LCII0
        '
        Me.LCII0.Control = Me.HomeIo
        Me.LCII0.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCII0.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCII0.Location = New System.Drawing.Point(105, 24)
        Me.LCII0.Name = "LCII0"
        Me.LCII0.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCII0.Size = New System.Drawing.Size(105, 39)
        Me.LCII0.Text = "Io [dBW/kHz]"
        Me.LCII0.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCII0.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCII0.TextSize = New System.Drawing.Size(64, 13)
        Me.LCII0.TextToControlDistance = 2
        '
        'LCIP3
        '
        Me.LCIP3.Control = Me.IoProbability
        Me.LCIP3.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIP3.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCIP3.Location = New System.Drawing.Point(210, 24)
        Me.LCIP3.Name = "LCIP3"
        Me.LCIP3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIP3.Size = New System.Drawing.Size(105, 39)
        Me.LCIP3.Text = "Probability [%]"
        Me.LCIP3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIP3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIP3.TextSize = New System.Drawing.Size(72, 13)
        Me.LCIP3.TextToControlDistance = 2
        '
        'LCII5
        '
        Me.LCII5.Control = Me.IoCritName
        Me.LCII5.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCII5.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCII5.Location = New System.Drawing.Point(315, 24)
        Me.LCII5.MinSize = New System.Drawing.Size(250, 39)
        Me.LCII5.Name = "LCII5"
        Me.LCII5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCII5.Size = New System.Drawing.Size(250, 39)
        Me.LCII5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCII5.Text = "Criterion name"
        Me.LCII5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCII5.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCII5.TextSize = New System.Drawing.Size(70, 13)
        Me.LCII5.TextToControlDistance = 2
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 63)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(565, 11)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCISatDB3
        '
        Me.LCISatDB3.Control = Me.OKButton
        Me.LCISatDB3.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCISatDB3.CustomizationFormText = "LCISatDB"
        Me.LCISatDB3.Location = New System.Drawing.Point(571, 582)
        Me.LCISatDB3.Name = "LCISatDB3"
        Me.LCISatDB3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB3.Size = New System.Drawing.Size(285, 58)
        Me.LCISatDB3.Text = "LCISatDB"
        Me.LCISatDB3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB3.TextVisible = False
        '
        'LCISatDB1
        '
        Me.LCISatDB1.Control = Me.CancelButton
        Me.LCISatDB1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCISatDB1.CustomizationFormText = "LCISatDB"
        Me.LCISatDB1.Location = New System.Drawing.Point(571, 640)
        Me.LCISatDB1.Name = "LCISatDB1"
        Me.LCISatDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB1.Size = New System.Drawing.Size(285, 61)
        Me.LCISatDB1.Text = "LCISatDB"
        Me.LCISatDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB1.TextVisible = False
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LayoutControlGroup5.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup5.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem4})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 291)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(856, 281)
        Me.LayoutControlGroup5.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GridControl2
        Me.LayoutControlItem2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 3)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(850, 253)
        Me.LayoutControlItem2.Text = "LayoutControlItem7"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl11
        Me.LayoutControlItem4.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(850, 22)
        Me.LayoutControlItem4.Text = "LayoutControlItem1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 281)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(856, 10)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 572)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(856, 10)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'InterferenceCriteriaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(856, 701)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "InterferenceCriteriaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "INTERFERENCE CRITERIA"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomeIo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RefBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IoProbability.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IoCritName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomeIo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IoProbability1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IoCritName1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRefBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents HomeIo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RefBW As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents IoProbability As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IoCritName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents HomeIo1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IoProbability1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IoCritName1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCII1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIP1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCII2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AdditionalCriterion As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents OKButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISatDB1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIRefBW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCII0 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIP3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCII5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
