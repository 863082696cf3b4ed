Partial Class SimulationFileGeneratorForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SimulationFileGeneratorForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelSummary = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControlVictim = New DevExpress.XtraGrid.GridControl()
        Me.CardViewVictim = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.AddVictimButton = New DevExpress.XtraEditors.SimpleButton()
        Me.RemoveAllVictimButton = New DevExpress.XtraEditors.SimpleButton()
        Me.RemoveVictimButton = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlInterferer = New DevExpress.XtraGrid.GridControl()
        Me.CardViewINterferer = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.AddInterfererButton = New DevExpress.XtraEditors.SimpleButton()
        Me.RemoveAllInterferer = New DevExpress.XtraEditors.SimpleButton()
        Me.RemoveInterfererButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.MultiInterfererButton = New DevExpress.XtraEditors.CheckButton()
        Me.InterferersName = New DevExpress.XtraEditors.TextEdit()
        Me.GenerateSimulationFilesButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.AddVictimSFCGButton = New DevExpress.XtraEditors.SimpleButton()
        Me.AddInterfererSFCGButton = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGVictimGrid = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGInterfererGrid = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICancel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGSFCGLinks = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGMultipleInterferers = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInterferersName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.GridControlVictim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardViewVictim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlInterferer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardViewINterferer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterferersName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGVictimGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGInterfererGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGSFCGLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMultipleInterferers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterferersName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelSummary)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.GridControlVictim)
        Me.LayoutControl1.Controls.Add(Me.AddVictimButton)
        Me.LayoutControl1.Controls.Add(Me.RemoveAllVictimButton)
        Me.LayoutControl1.Controls.Add(Me.RemoveVictimButton)
        Me.LayoutControl1.Controls.Add(Me.GridControlInterferer)
        Me.LayoutControl1.Controls.Add(Me.AddInterfererButton)
        Me.LayoutControl1.Controls.Add(Me.RemoveAllInterferer)
        Me.LayoutControl1.Controls.Add(Me.RemoveInterfererButton)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.MultiInterfererButton)
        Me.LayoutControl1.Controls.Add(Me.InterferersName)
        Me.LayoutControl1.Controls.Add(Me.GenerateSimulationFilesButton)
        Me.LayoutControl1.Controls.Add(Me.CancelBtn)
        Me.LayoutControl1.Controls.Add(Me.AddVictimSFCGButton)
        Me.LayoutControl1.Controls.Add(Me.AddInterfererSFCGButton)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl11)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(1031, 406, 650, 400))
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(964, 611)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelSummary
        '
        Me.LabelSummary.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelSummary.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.LabelSummary.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelSummary.Appearance.Options.UseBackColor = True
        Me.LabelSummary.Appearance.Options.UseFont = True
        Me.LabelSummary.Appearance.Options.UseForeColor = True
        Me.LabelSummary.Appearance.Options.UseTextOptions = True
        Me.LabelSummary.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelSummary.Location = New System.Drawing.Point(2, 515)
        Me.LabelSummary.MinimumSize = New System.Drawing.Size(960, 26)
        Me.LabelSummary.Name = "LabelSummary"
        Me.LabelSummary.Size = New System.Drawing.Size(960, 26)
        Me.LabelSummary.StyleController = Me.LayoutControl1
        Me.LabelSummary.TabIndex = 42
        Me.LabelSummary.Text = " "
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl1.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseBorderColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(370, 20)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(476, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(476, 20)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "VICTIM FILE"
        '
        'GridControlVictim
        '
        Me.GridControlVictim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControlVictim.Location = New System.Drawing.Point(5, 25)
        Me.GridControlVictim.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GridControlVictim.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControlVictim.MainView = Me.CardViewVictim
        Me.GridControlVictim.MaximumSize = New System.Drawing.Size(306, 0)
        Me.GridControlVictim.MinimumSize = New System.Drawing.Size(394, 0)
        Me.GridControlVictim.Name = "GridControlVictim"
        Me.GridControlVictim.Size = New System.Drawing.Size(394, 232)
        Me.GridControlVictim.TabIndex = 0
        Me.GridControlVictim.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CardViewVictim})
        '
        'CardViewVictim
        '
        Me.CardViewVictim.ActiveFilterEnabled = False
        Me.CardViewVictim.Appearance.Card.BackColor = System.Drawing.Color.White
        Me.CardViewVictim.Appearance.Card.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewVictim.Appearance.Card.Options.UseBackColor = True
        Me.CardViewVictim.Appearance.Card.Options.UseBorderColor = True
        Me.CardViewVictim.Appearance.CardCaption.BackColor = System.Drawing.Color.White
        Me.CardViewVictim.Appearance.CardCaption.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewVictim.Appearance.CardCaption.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewVictim.Appearance.CardCaption.Options.UseBackColor = True
        Me.CardViewVictim.Appearance.CardCaption.Options.UseBorderColor = True
        Me.CardViewVictim.Appearance.CardCaption.Options.UseForeColor = True
        Me.CardViewVictim.Appearance.EmptySpace.BorderColor = System.Drawing.Color.White
        Me.CardViewVictim.Appearance.EmptySpace.Options.UseBorderColor = True
        Me.CardViewVictim.Appearance.FieldCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CardViewVictim.Appearance.FieldCaption.Options.UseFont = True
        Me.CardViewVictim.Appearance.FieldValue.Options.UseTextOptions = True
        Me.CardViewVictim.Appearance.FieldValue.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CardViewVictim.Appearance.FocusedCardCaption.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewVictim.Appearance.FocusedCardCaption.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewVictim.Appearance.FocusedCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardViewVictim.Appearance.FocusedCardCaption.Options.UseBackColor = True
        Me.CardViewVictim.Appearance.FocusedCardCaption.Options.UseBorderColor = True
        Me.CardViewVictim.Appearance.FocusedCardCaption.Options.UseForeColor = True
        Me.CardViewVictim.Appearance.HideSelectionCardCaption.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewVictim.Appearance.HideSelectionCardCaption.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewVictim.Appearance.HideSelectionCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardViewVictim.Appearance.HideSelectionCardCaption.Options.UseBackColor = True
        Me.CardViewVictim.Appearance.HideSelectionCardCaption.Options.UseBorderColor = True
        Me.CardViewVictim.Appearance.HideSelectionCardCaption.Options.UseForeColor = True
        Me.CardViewVictim.Appearance.SelectedCardCaption.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewVictim.Appearance.SelectedCardCaption.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewVictim.Appearance.SelectedCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardViewVictim.Appearance.SelectedCardCaption.Options.UseBackColor = True
        Me.CardViewVictim.Appearance.SelectedCardCaption.Options.UseBorderColor = True
        Me.CardViewVictim.Appearance.SelectedCardCaption.Options.UseForeColor = True
        Me.CardViewVictim.Appearance.ViewCaption.BackColor = System.Drawing.Color.White
        Me.CardViewVictim.Appearance.ViewCaption.Options.UseBackColor = True
        Me.CardViewVictim.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CardViewVictim.CardCaptionFormat = "{0} | {1} "
        Me.CardViewVictim.CardInterval = 4
        Me.CardViewVictim.CardScrollButtonBorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CardViewVictim.CardWidth = 384
        Me.CardViewVictim.GridControl = Me.GridControlVictim
        Me.CardViewVictim.MaximumCardColumns = 1
        Me.CardViewVictim.Name = "CardViewVictim"
        Me.CardViewVictim.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.CardViewVictim.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.CardViewVictim.OptionsView.ShowCardExpandButton = False
        Me.CardViewVictim.OptionsView.ShowEmptyFields = False
        Me.CardViewVictim.OptionsView.ShowFieldHints = False
        Me.CardViewVictim.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.CardViewVictim.OptionsView.ShowHorzScrollBar = False
        Me.CardViewVictim.OptionsView.ShowLines = False
        Me.CardViewVictim.OptionsView.ShowQuickCustomizeButton = False
        Me.CardViewVictim.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'AddVictimButton
        '
        Me.AddVictimButton.AllowFocus = False
        Me.AddVictimButton.Appearance.BackColor = System.Drawing.Color.White
        Me.AddVictimButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddVictimButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AddVictimButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddVictimButton.Appearance.Options.UseBackColor = True
        Me.AddVictimButton.Appearance.Options.UseBorderColor = True
        Me.AddVictimButton.Appearance.Options.UseFont = True
        Me.AddVictimButton.Appearance.Options.UseForeColor = True
        Me.AddVictimButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddVictimButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddVictimButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AddVictimButton.AppearanceHovered.Options.UseBackColor = True
        Me.AddVictimButton.AppearanceHovered.Options.UseBorderColor = True
        Me.AddVictimButton.AppearanceHovered.Options.UseForeColor = True
        Me.AddVictimButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddVictimButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AddVictimButton.ImageOptions.Image = CType(resources.GetObject("AddVictimButton.ImageOptions.Image"), System.Drawing.Image)
        Me.AddVictimButton.ImageOptions.ImageUri.Uri = "Open;GrayScaled"
        Me.AddVictimButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.AddVictimButton.Location = New System.Drawing.Point(403, 25)
        Me.AddVictimButton.MaximumSize = New System.Drawing.Size(74, 54)
        Me.AddVictimButton.MinimumSize = New System.Drawing.Size(74, 54)
        Me.AddVictimButton.Name = "AddVictimButton"
        Me.AddVictimButton.Size = New System.Drawing.Size(74, 54)
        Me.AddVictimButton.StyleController = Me.LayoutControl1
        Me.AddVictimButton.TabIndex = 7
        '
        'RemoveAllVictimButton
        '
        Me.RemoveAllVictimButton.AllowFocus = False
        Me.RemoveAllVictimButton.Appearance.BackColor = System.Drawing.Color.White
        Me.RemoveAllVictimButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllVictimButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RemoveAllVictimButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllVictimButton.Appearance.Options.UseBackColor = True
        Me.RemoveAllVictimButton.Appearance.Options.UseBorderColor = True
        Me.RemoveAllVictimButton.Appearance.Options.UseFont = True
        Me.RemoveAllVictimButton.Appearance.Options.UseForeColor = True
        Me.RemoveAllVictimButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllVictimButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllVictimButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.RemoveAllVictimButton.AppearanceHovered.Options.UseBackColor = True
        Me.RemoveAllVictimButton.AppearanceHovered.Options.UseBorderColor = True
        Me.RemoveAllVictimButton.AppearanceHovered.Options.UseForeColor = True
        Me.RemoveAllVictimButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllVictimButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RemoveAllVictimButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.RemoveAllVictimButton.ImageOptions.ImageUri.Uri = "Cancel;GrayScaled"
        Me.RemoveAllVictimButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.RemoveAllVictimButton.Location = New System.Drawing.Point(403, 203)
        Me.RemoveAllVictimButton.MaximumSize = New System.Drawing.Size(74, 54)
        Me.RemoveAllVictimButton.MinimumSize = New System.Drawing.Size(74, 54)
        Me.RemoveAllVictimButton.Name = "RemoveAllVictimButton"
        Me.RemoveAllVictimButton.Size = New System.Drawing.Size(74, 54)
        Me.RemoveAllVictimButton.StyleController = Me.LayoutControl1
        Me.RemoveAllVictimButton.TabIndex = 1
        Me.RemoveAllVictimButton.Text = "ALL"
        '
        'RemoveVictimButton
        '
        Me.RemoveVictimButton.AllowFocus = False
        Me.RemoveVictimButton.Appearance.BackColor = System.Drawing.Color.White
        Me.RemoveVictimButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveVictimButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RemoveVictimButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveVictimButton.Appearance.Options.UseBackColor = True
        Me.RemoveVictimButton.Appearance.Options.UseBorderColor = True
        Me.RemoveVictimButton.Appearance.Options.UseFont = True
        Me.RemoveVictimButton.Appearance.Options.UseForeColor = True
        Me.RemoveVictimButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveVictimButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveVictimButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.RemoveVictimButton.AppearanceHovered.Options.UseBackColor = True
        Me.RemoveVictimButton.AppearanceHovered.Options.UseBorderColor = True
        Me.RemoveVictimButton.AppearanceHovered.Options.UseForeColor = True
        Me.RemoveVictimButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveVictimButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RemoveVictimButton.ImageOptions.ImageUri.Uri = "Cancel;GrayScaled"
        Me.RemoveVictimButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.RemoveVictimButton.Location = New System.Drawing.Point(403, 145)
        Me.RemoveVictimButton.MaximumSize = New System.Drawing.Size(74, 54)
        Me.RemoveVictimButton.MinimumSize = New System.Drawing.Size(74, 54)
        Me.RemoveVictimButton.Name = "RemoveVictimButton"
        Me.RemoveVictimButton.Size = New System.Drawing.Size(74, 54)
        Me.RemoveVictimButton.StyleController = Me.LayoutControl1
        Me.RemoveVictimButton.TabIndex = 5
        '
        'GridControlInterferer
        '
        Me.GridControlInterferer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControlInterferer.Location = New System.Drawing.Point(487, 25)
        Me.GridControlInterferer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GridControlInterferer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControlInterferer.MainView = Me.CardViewINterferer
        Me.GridControlInterferer.MaximumSize = New System.Drawing.Size(306, 0)
        Me.GridControlInterferer.MinimumSize = New System.Drawing.Size(394, 0)
        Me.GridControlInterferer.Name = "GridControlInterferer"
        Me.GridControlInterferer.Size = New System.Drawing.Size(394, 232)
        Me.GridControlInterferer.TabIndex = 0
        Me.GridControlInterferer.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CardViewINterferer})
        '
        'CardViewINterferer
        '
        Me.CardViewINterferer.ActiveFilterEnabled = False
        Me.CardViewINterferer.Appearance.Card.BackColor = System.Drawing.Color.White
        Me.CardViewINterferer.Appearance.Card.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewINterferer.Appearance.Card.Options.UseBackColor = True
        Me.CardViewINterferer.Appearance.Card.Options.UseBorderColor = True
        Me.CardViewINterferer.Appearance.CardCaption.BackColor = System.Drawing.Color.White
        Me.CardViewINterferer.Appearance.CardCaption.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewINterferer.Appearance.CardCaption.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewINterferer.Appearance.CardCaption.Options.UseBackColor = True
        Me.CardViewINterferer.Appearance.CardCaption.Options.UseBorderColor = True
        Me.CardViewINterferer.Appearance.CardCaption.Options.UseForeColor = True
        Me.CardViewINterferer.Appearance.EmptySpace.BorderColor = System.Drawing.Color.White
        Me.CardViewINterferer.Appearance.EmptySpace.Options.UseBorderColor = True
        Me.CardViewINterferer.Appearance.FieldCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CardViewINterferer.Appearance.FieldCaption.Options.UseFont = True
        Me.CardViewINterferer.Appearance.FieldValue.ForeColor = System.Drawing.Color.Black
        Me.CardViewINterferer.Appearance.FieldValue.Options.UseForeColor = True
        Me.CardViewINterferer.Appearance.FieldValue.Options.UseTextOptions = True
        Me.CardViewINterferer.Appearance.FieldValue.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CardViewINterferer.Appearance.FocusedCardCaption.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewINterferer.Appearance.FocusedCardCaption.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewINterferer.Appearance.FocusedCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardViewINterferer.Appearance.FocusedCardCaption.Options.UseBackColor = True
        Me.CardViewINterferer.Appearance.FocusedCardCaption.Options.UseBorderColor = True
        Me.CardViewINterferer.Appearance.FocusedCardCaption.Options.UseForeColor = True
        Me.CardViewINterferer.Appearance.HideSelectionCardCaption.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewINterferer.Appearance.HideSelectionCardCaption.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewINterferer.Appearance.HideSelectionCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardViewINterferer.Appearance.HideSelectionCardCaption.Options.UseBackColor = True
        Me.CardViewINterferer.Appearance.HideSelectionCardCaption.Options.UseBorderColor = True
        Me.CardViewINterferer.Appearance.HideSelectionCardCaption.Options.UseForeColor = True
        Me.CardViewINterferer.Appearance.SelectedCardCaption.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewINterferer.Appearance.SelectedCardCaption.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardViewINterferer.Appearance.SelectedCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardViewINterferer.Appearance.SelectedCardCaption.Options.UseBackColor = True
        Me.CardViewINterferer.Appearance.SelectedCardCaption.Options.UseBorderColor = True
        Me.CardViewINterferer.Appearance.SelectedCardCaption.Options.UseForeColor = True
        Me.CardViewINterferer.Appearance.ViewCaption.BackColor = System.Drawing.Color.White
        Me.CardViewINterferer.Appearance.ViewCaption.Options.UseBackColor = True
        Me.CardViewINterferer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CardViewINterferer.CardCaptionFormat = "{0} | {1} "
        Me.CardViewINterferer.CardInterval = 4
        Me.CardViewINterferer.CardScrollButtonBorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CardViewINterferer.CardWidth = 384
        Me.CardViewINterferer.GridControl = Me.GridControlInterferer
        Me.CardViewINterferer.MaximumCardColumns = 1
        Me.CardViewINterferer.Name = "CardViewINterferer"
        Me.CardViewINterferer.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.CardViewINterferer.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.CardViewINterferer.OptionsView.ShowCardExpandButton = False
        Me.CardViewINterferer.OptionsView.ShowEmptyFields = False
        Me.CardViewINterferer.OptionsView.ShowFieldHints = False
        Me.CardViewINterferer.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.CardViewINterferer.OptionsView.ShowHorzScrollBar = False
        Me.CardViewINterferer.OptionsView.ShowLines = False
        Me.CardViewINterferer.OptionsView.ShowQuickCustomizeButton = False
        Me.CardViewINterferer.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'AddInterfererButton
        '
        Me.AddInterfererButton.AllowFocus = False
        Me.AddInterfererButton.Appearance.BackColor = System.Drawing.Color.White
        Me.AddInterfererButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddInterfererButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AddInterfererButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddInterfererButton.Appearance.Options.UseBackColor = True
        Me.AddInterfererButton.Appearance.Options.UseBorderColor = True
        Me.AddInterfererButton.Appearance.Options.UseFont = True
        Me.AddInterfererButton.Appearance.Options.UseForeColor = True
        Me.AddInterfererButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddInterfererButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddInterfererButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AddInterfererButton.AppearanceHovered.Options.UseBackColor = True
        Me.AddInterfererButton.AppearanceHovered.Options.UseBorderColor = True
        Me.AddInterfererButton.AppearanceHovered.Options.UseForeColor = True
        Me.AddInterfererButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddInterfererButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AddInterfererButton.ImageOptions.Image = CType(resources.GetObject("AddInterfererButton.ImageOptions.Image"), System.Drawing.Image)
        Me.AddInterfererButton.ImageOptions.ImageUri.Uri = "Open;GrayScaled"
        Me.AddInterfererButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.AddInterfererButton.Location = New System.Drawing.Point(885, 25)
        Me.AddInterfererButton.MaximumSize = New System.Drawing.Size(74, 54)
        Me.AddInterfererButton.MinimumSize = New System.Drawing.Size(74, 54)
        Me.AddInterfererButton.Name = "AddInterfererButton"
        Me.AddInterfererButton.Size = New System.Drawing.Size(74, 54)
        Me.AddInterfererButton.StyleController = Me.LayoutControl1
        Me.AddInterfererButton.TabIndex = 7
        '
        'RemoveAllInterferer
        '
        Me.RemoveAllInterferer.AllowFocus = False
        Me.RemoveAllInterferer.Appearance.BackColor = System.Drawing.Color.White
        Me.RemoveAllInterferer.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllInterferer.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RemoveAllInterferer.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllInterferer.Appearance.Options.UseBackColor = True
        Me.RemoveAllInterferer.Appearance.Options.UseBorderColor = True
        Me.RemoveAllInterferer.Appearance.Options.UseFont = True
        Me.RemoveAllInterferer.Appearance.Options.UseForeColor = True
        Me.RemoveAllInterferer.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllInterferer.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveAllInterferer.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.RemoveAllInterferer.AppearanceHovered.Options.UseBackColor = True
        Me.RemoveAllInterferer.AppearanceHovered.Options.UseBorderColor = True
        Me.RemoveAllInterferer.AppearanceHovered.Options.UseForeColor = True
        Me.RemoveAllInterferer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllInterferer.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RemoveAllInterferer.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.RemoveAllInterferer.ImageOptions.ImageUri.Uri = "Cancel;GrayScaled"
        Me.RemoveAllInterferer.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.RemoveAllInterferer.Location = New System.Drawing.Point(885, 203)
        Me.RemoveAllInterferer.MaximumSize = New System.Drawing.Size(74, 54)
        Me.RemoveAllInterferer.MinimumSize = New System.Drawing.Size(74, 54)
        Me.RemoveAllInterferer.Name = "RemoveAllInterferer"
        Me.RemoveAllInterferer.Size = New System.Drawing.Size(74, 54)
        Me.RemoveAllInterferer.StyleController = Me.LayoutControl1
        Me.RemoveAllInterferer.TabIndex = 1
        Me.RemoveAllInterferer.Text = "ALL"
        '
        'RemoveInterfererButton
        '
        Me.RemoveInterfererButton.AllowFocus = False
        Me.RemoveInterfererButton.Appearance.BackColor = System.Drawing.Color.White
        Me.RemoveInterfererButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveInterfererButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RemoveInterfererButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveInterfererButton.Appearance.Options.UseBackColor = True
        Me.RemoveInterfererButton.Appearance.Options.UseBorderColor = True
        Me.RemoveInterfererButton.Appearance.Options.UseFont = True
        Me.RemoveInterfererButton.Appearance.Options.UseForeColor = True
        Me.RemoveInterfererButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveInterfererButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemoveInterfererButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.RemoveInterfererButton.AppearanceHovered.Options.UseBackColor = True
        Me.RemoveInterfererButton.AppearanceHovered.Options.UseBorderColor = True
        Me.RemoveInterfererButton.AppearanceHovered.Options.UseForeColor = True
        Me.RemoveInterfererButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveInterfererButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RemoveInterfererButton.ImageOptions.ImageUri.Uri = "Cancel;GrayScaled"
        Me.RemoveInterfererButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.RemoveInterfererButton.Location = New System.Drawing.Point(885, 145)
        Me.RemoveInterfererButton.MaximumSize = New System.Drawing.Size(74, 54)
        Me.RemoveInterfererButton.MinimumSize = New System.Drawing.Size(74, 54)
        Me.RemoveInterfererButton.Name = "RemoveInterfererButton"
        Me.RemoveInterfererButton.Size = New System.Drawing.Size(74, 54)
        Me.RemoveInterfererButton.StyleController = Me.LayoutControl1
        Me.RemoveInterfererButton.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl2.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseBorderColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Location = New System.Drawing.Point(485, 3)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(381, 20)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(476, 20)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(476, 20)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "INTERFERER FILE"
        '
        'MultiInterfererButton
        '
        Me.MultiInterfererButton.Appearance.BackColor = System.Drawing.Color.White
        Me.MultiInterfererButton.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MultiInterfererButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MultiInterfererButton.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.MultiInterfererButton.Appearance.Options.UseBackColor = True
        Me.MultiInterfererButton.Appearance.Options.UseBorderColor = True
        Me.MultiInterfererButton.Appearance.Options.UseFont = True
        Me.MultiInterfererButton.Appearance.Options.UseForeColor = True
        Me.MultiInterfererButton.AppearanceHovered.BackColor = System.Drawing.Color.White
        Me.MultiInterfererButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MultiInterfererButton.AppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MultiInterfererButton.AppearanceHovered.Options.UseBackColor = True
        Me.MultiInterfererButton.AppearanceHovered.Options.UseBorderColor = True
        Me.MultiInterfererButton.AppearanceHovered.Options.UseForeColor = True
        Me.MultiInterfererButton.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MultiInterfererButton.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MultiInterfererButton.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.MultiInterfererButton.AppearancePressed.Options.UseBackColor = True
        Me.MultiInterfererButton.AppearancePressed.Options.UseBorderColor = True
        Me.MultiInterfererButton.AppearancePressed.Options.UseForeColor = True
        Me.MultiInterfererButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MultiInterfererButton.Location = New System.Drawing.Point(2, 550)
        Me.MultiInterfererButton.MaximumSize = New System.Drawing.Size(260, 58)
        Me.MultiInterfererButton.MinimumSize = New System.Drawing.Size(260, 34)
        Me.MultiInterfererButton.Name = "MultiInterfererButton"
        Me.MultiInterfererButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.MultiInterfererButton.Size = New System.Drawing.Size(260, 35)
        Me.MultiInterfererButton.StyleController = Me.LayoutControl1
        Me.MultiInterfererButton.TabIndex = 8
        Me.MultiInterfererButton.Text = "MERGE ALL INTERFERERS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN A SINGLE SCENARIO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'InterferersName
        '
        Me.InterferersName.EditValue = "InterferersName"
        Me.InterferersName.Location = New System.Drawing.Point(2, 587)
        Me.InterferersName.MaximumSize = New System.Drawing.Size(260, 22)
        Me.InterferersName.MinimumSize = New System.Drawing.Size(260, 22)
        Me.InterferersName.Name = "InterferersName"
        Me.InterferersName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.InterferersName.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InterferersName.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.InterferersName.Properties.Appearance.Options.UseBackColor = True
        Me.InterferersName.Properties.Appearance.Options.UseBorderColor = True
        Me.InterferersName.Properties.Appearance.Options.UseForeColor = True
        Me.InterferersName.Properties.Appearance.Options.UseTextOptions = True
        Me.InterferersName.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.InterferersName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InterferersName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.InterferersName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.InterferersName.Size = New System.Drawing.Size(260, 22)
        Me.InterferersName.StyleController = Me.LayoutControl1
        Me.InterferersName.TabIndex = 10
        '
        'GenerateSimulationFilesButton
        '
        Me.GenerateSimulationFilesButton.AllowFocus = False
        Me.GenerateSimulationFilesButton.Appearance.BackColor = System.Drawing.Color.White
        Me.GenerateSimulationFilesButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GenerateSimulationFilesButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GenerateSimulationFilesButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GenerateSimulationFilesButton.Appearance.Options.UseBackColor = True
        Me.GenerateSimulationFilesButton.Appearance.Options.UseBorderColor = True
        Me.GenerateSimulationFilesButton.Appearance.Options.UseFont = True
        Me.GenerateSimulationFilesButton.Appearance.Options.UseForeColor = True
        Me.GenerateSimulationFilesButton.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.GenerateSimulationFilesButton.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.GenerateSimulationFilesButton.AppearanceDisabled.Options.UseBorderColor = True
        Me.GenerateSimulationFilesButton.AppearanceDisabled.Options.UseForeColor = True
        Me.GenerateSimulationFilesButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GenerateSimulationFilesButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GenerateSimulationFilesButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.GenerateSimulationFilesButton.AppearanceHovered.Options.UseBackColor = True
        Me.GenerateSimulationFilesButton.AppearanceHovered.Options.UseBorderColor = True
        Me.GenerateSimulationFilesButton.AppearanceHovered.Options.UseForeColor = True
        Me.GenerateSimulationFilesButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GenerateSimulationFilesButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenerateSimulationFilesButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.GenerateSimulationFilesButton.Location = New System.Drawing.Point(266, 550)
        Me.GenerateSimulationFilesButton.MaximumSize = New System.Drawing.Size(792, 48)
        Me.GenerateSimulationFilesButton.MinimumSize = New System.Drawing.Size(528, 59)
        Me.GenerateSimulationFilesButton.Name = "GenerateSimulationFilesButton"
        Me.GenerateSimulationFilesButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.GenerateSimulationFilesButton.Size = New System.Drawing.Size(528, 59)
        Me.GenerateSimulationFilesButton.StyleController = Me.LayoutControl1
        Me.GenerateSimulationFilesButton.TabIndex = 1
        Me.GenerateSimulationFilesButton.Text = "GENERATE SETFILES"
        '
        'CancelBtn
        '
        Me.CancelBtn.AllowFocus = False
        Me.CancelBtn.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CancelBtn.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.CancelBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CancelBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.CancelBtn.Appearance.Options.UseBackColor = True
        Me.CancelBtn.Appearance.Options.UseBorderColor = True
        Me.CancelBtn.Appearance.Options.UseFont = True
        Me.CancelBtn.Appearance.Options.UseForeColor = True
        Me.CancelBtn.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelBtn.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CancelBtn.AppearanceHovered.Options.UseBackColor = True
        Me.CancelBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.CancelBtn.AppearanceHovered.Options.UseForeColor = True
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CancelBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CancelBtn.Location = New System.Drawing.Point(798, 550)
        Me.CancelBtn.MaximumSize = New System.Drawing.Size(164, 48)
        Me.CancelBtn.MinimumSize = New System.Drawing.Size(164, 59)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(164, 59)
        Me.CancelBtn.StyleController = Me.LayoutControl1
        Me.CancelBtn.TabIndex = 1
        Me.CancelBtn.Text = "CANCEL"
        '
        'AddVictimSFCGButton
        '
        Me.AddVictimSFCGButton.AllowFocus = False
        Me.AddVictimSFCGButton.Appearance.BackColor = System.Drawing.Color.White
        Me.AddVictimSFCGButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddVictimSFCGButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AddVictimSFCGButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddVictimSFCGButton.Appearance.Options.UseBackColor = True
        Me.AddVictimSFCGButton.Appearance.Options.UseBorderColor = True
        Me.AddVictimSFCGButton.Appearance.Options.UseFont = True
        Me.AddVictimSFCGButton.Appearance.Options.UseForeColor = True
        Me.AddVictimSFCGButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddVictimSFCGButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddVictimSFCGButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AddVictimSFCGButton.AppearanceHovered.Options.UseBackColor = True
        Me.AddVictimSFCGButton.AppearanceHovered.Options.UseBorderColor = True
        Me.AddVictimSFCGButton.AppearanceHovered.Options.UseForeColor = True
        Me.AddVictimSFCGButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddVictimSFCGButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AddVictimSFCGButton.ImageOptions.Image = CType(resources.GetObject("AddVictimSFCGButton.ImageOptions.Image"), System.Drawing.Image)
        Me.AddVictimSFCGButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.AddVictimSFCGButton.ImageOptions.ImageUri.Uri = "Open;GrayScaled"
        Me.AddVictimSFCGButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.AddVictimSFCGButton.Location = New System.Drawing.Point(403, 83)
        Me.AddVictimSFCGButton.MaximumSize = New System.Drawing.Size(74, 54)
        Me.AddVictimSFCGButton.MinimumSize = New System.Drawing.Size(74, 54)
        Me.AddVictimSFCGButton.Name = "AddVictimSFCGButton"
        Me.AddVictimSFCGButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AddVictimSFCGButton.Size = New System.Drawing.Size(74, 54)
        Me.AddVictimSFCGButton.StyleController = Me.LayoutControl1
        Me.AddVictimSFCGButton.TabIndex = 7
        Me.AddVictimSFCGButton.Text = "SFCG"
        '
        'AddInterfererSFCGButton
        '
        Me.AddInterfererSFCGButton.AllowFocus = False
        Me.AddInterfererSFCGButton.Appearance.BackColor = System.Drawing.Color.White
        Me.AddInterfererSFCGButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddInterfererSFCGButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AddInterfererSFCGButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddInterfererSFCGButton.Appearance.Options.UseBackColor = True
        Me.AddInterfererSFCGButton.Appearance.Options.UseBorderColor = True
        Me.AddInterfererSFCGButton.Appearance.Options.UseFont = True
        Me.AddInterfererSFCGButton.Appearance.Options.UseForeColor = True
        Me.AddInterfererSFCGButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddInterfererSFCGButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddInterfererSFCGButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AddInterfererSFCGButton.AppearanceHovered.Options.UseBackColor = True
        Me.AddInterfererSFCGButton.AppearanceHovered.Options.UseBorderColor = True
        Me.AddInterfererSFCGButton.AppearanceHovered.Options.UseForeColor = True
        Me.AddInterfererSFCGButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddInterfererSFCGButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AddInterfererSFCGButton.ImageOptions.Image = CType(resources.GetObject("AddInterfererSFCGButton.ImageOptions.Image"), System.Drawing.Image)
        Me.AddInterfererSFCGButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.AddInterfererSFCGButton.ImageOptions.ImageUri.Uri = "Open;GrayScaled"
        Me.AddInterfererSFCGButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.AddInterfererSFCGButton.Location = New System.Drawing.Point(885, 83)
        Me.AddInterfererSFCGButton.MaximumSize = New System.Drawing.Size(74, 54)
        Me.AddInterfererSFCGButton.MinimumSize = New System.Drawing.Size(74, 54)
        Me.AddInterfererSFCGButton.Name = "AddInterfererSFCGButton"
        Me.AddInterfererSFCGButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AddInterfererSFCGButton.Size = New System.Drawing.Size(74, 54)
        Me.AddInterfererSFCGButton.StyleController = Me.LayoutControl1
        Me.AddInterfererSFCGButton.TabIndex = 7
        Me.AddInterfererSFCGButton.Text = "SFCG"
        '
        'GridControl1
        '
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Location = New System.Drawing.Point(5, 287)
        Me.GridControl1.LookAndFeel.SkinName = "Visual Studio 2013 Light"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.MaximumSize = New System.Drawing.Size(700, 128)
        Me.GridControl1.MinimumSize = New System.Drawing.Size(954, 220)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(954, 220)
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
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.GridView1.DetailHeight = 284
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowGroupExpandAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowPartialGroups = DevExpress.Utils.DefaultBoolean.[False]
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
        Me.LabelControl11.Location = New System.Drawing.Point(3, 265)
        Me.LabelControl11.MaximumSize = New System.Drawing.Size(705, 20)
        Me.LabelControl11.MinimumSize = New System.Drawing.Size(958, 20)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(958, 20)
        Me.LabelControl11.StyleController = Me.LayoutControl1
        Me.LabelControl11.TabIndex = 41
        Me.LabelControl11.Text = "SFCG LINKS"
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
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGVictimGrid, Me.LCGInterfererGrid, Me.LayoutControlItem8, Me.LCICancel, Me.LCGSFCGLinks, Me.LCGMultipleInterferers, Me.LayoutControlItem13})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(964, 611)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGVictimGrid
        '
        Me.LCGVictimGrid.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGVictimGrid.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGVictimGrid.CustomizationFormText = "LCGInput"
        Me.LCGVictimGrid.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem5, Me.LayoutControlItem1, Me.LayoutControlItem9, Me.LCIClose5, Me.LCIClose1})
        Me.LCGVictimGrid.Location = New System.Drawing.Point(0, 0)
        Me.LCGVictimGrid.Name = "LCGVictimGrid"
        Me.LCGVictimGrid.OptionsItemText.TextToControlDistance = 5
        Me.LCGVictimGrid.Size = New System.Drawing.Size(482, 262)
        Me.LCGVictimGrid.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GridControlVictim
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 20)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(398, 236)
        Me.LayoutControlItem3.Text = "LayoutControlItem7"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LabelControl1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(476, 20)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.AddVictimButton
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(398, 20)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(78, 58)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.AddVictimSFCGButton
        Me.LayoutControlItem9.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(398, 78)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(78, 60)
        Me.LayoutControlItem9.Text = "LayoutControlItem1"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LCIClose5
        '
        Me.LCIClose5.Control = Me.RemoveVictimButton
        Me.LCIClose5.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose5.Location = New System.Drawing.Point(398, 138)
        Me.LCIClose5.Name = "LCIClose5"
        Me.LCIClose5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 4, 2)
        Me.LCIClose5.Size = New System.Drawing.Size(78, 60)
        Me.LCIClose5.Text = "LayoutControlItem2"
        Me.LCIClose5.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose5.TextVisible = False
        '
        'LCIClose1
        '
        Me.LCIClose1.Control = Me.RemoveAllVictimButton
        Me.LCIClose1.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose1.Location = New System.Drawing.Point(398, 198)
        Me.LCIClose1.Name = "LCIClose1"
        Me.LCIClose1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose1.Size = New System.Drawing.Size(78, 58)
        Me.LCIClose1.Text = "LayoutControlItem2"
        Me.LCIClose1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose1.TextVisible = False
        '
        'LCGInterfererGrid
        '
        Me.LCGInterfererGrid.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGInterfererGrid.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGInterfererGrid.CustomizationFormText = "LCGInput"
        Me.LCGInterfererGrid.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem4, Me.LCIClose2, Me.LCIClose3, Me.LayoutControlItem6, Me.LayoutControlItem10})
        Me.LCGInterfererGrid.Location = New System.Drawing.Point(482, 0)
        Me.LCGInterfererGrid.Name = "LCGInterfererGrid"
        Me.LCGInterfererGrid.OptionsItemText.TextToControlDistance = 5
        Me.LCGInterfererGrid.Size = New System.Drawing.Size(482, 262)
        Me.LCGInterfererGrid.Text = "LCGInput"
        Me.LCGInterfererGrid.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GridControlInterferer
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 20)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(398, 236)
        Me.LayoutControlItem2.Text = "LayoutControlItem7"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.AddInterfererButton
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(398, 20)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(78, 58)
        Me.LayoutControlItem4.Text = "LayoutControlItem1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LCIClose2
        '
        Me.LCIClose2.Control = Me.RemoveAllInterferer
        Me.LCIClose2.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose2.Location = New System.Drawing.Point(398, 198)
        Me.LCIClose2.Name = "LCIClose2"
        Me.LCIClose2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose2.Size = New System.Drawing.Size(78, 58)
        Me.LCIClose2.Text = "LayoutControlItem2"
        Me.LCIClose2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose2.TextVisible = False
        '
        'LCIClose3
        '
        Me.LCIClose3.Control = Me.RemoveInterfererButton
        Me.LCIClose3.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose3.Location = New System.Drawing.Point(398, 138)
        Me.LCIClose3.Name = "LCIClose3"
        Me.LCIClose3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 4, 2)
        Me.LCIClose3.Size = New System.Drawing.Size(78, 60)
        Me.LCIClose3.Text = "LayoutControlItem2"
        Me.LCIClose3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose3.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.LabelControl2
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(476, 20)
        Me.LayoutControlItem6.Text = "LayoutControlItem5"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.AddInterfererSFCGButton
        Me.LayoutControlItem10.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(398, 78)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(78, 60)
        Me.LayoutControlItem10.Text = "LayoutControlItem1"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.GenerateSimulationFilesButton
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(264, 543)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 7, 2)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(532, 68)
        Me.LayoutControlItem8.Text = "LayoutControlItem1"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LCICancel
        '
        Me.LCICancel.Control = Me.CancelBtn
        Me.LCICancel.CustomizationFormText = "LayoutControlItem1"
        Me.LCICancel.Location = New System.Drawing.Point(796, 543)
        Me.LCICancel.MaxSize = New System.Drawing.Size(168, 52)
        Me.LCICancel.MinSize = New System.Drawing.Size(168, 52)
        Me.LCICancel.Name = "LCICancel"
        Me.LCICancel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 7, 2)
        Me.LCICancel.Size = New System.Drawing.Size(168, 68)
        Me.LCICancel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICancel.Text = "LayoutControlItem1"
        Me.LCICancel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICancel.TextVisible = False
        '
        'LCGSFCGLinks
        '
        Me.LCGSFCGLinks.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LCGSFCGLinks.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGSFCGLinks.CustomizationFormText = "LayoutControlGroup1"
        Me.LCGSFCGLinks.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlItem12})
        Me.LCGSFCGLinks.Location = New System.Drawing.Point(0, 262)
        Me.LCGSFCGLinks.Name = "LCGSFCGLinks"
        Me.LCGSFCGLinks.OptionsItemText.TextToControlDistance = 5
        Me.LCGSFCGLinks.Size = New System.Drawing.Size(964, 251)
        Me.LCGSFCGLinks.Text = "LayoutControlGroup1"
        Me.LCGSFCGLinks.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.GridControl1
        Me.LayoutControlItem11.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 3)
        Me.LayoutControlItem11.Size = New System.Drawing.Size(958, 223)
        Me.LayoutControlItem11.Text = "LayoutControlItem7"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.LabelControl11
        Me.LayoutControlItem12.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlItem12.Size = New System.Drawing.Size(958, 22)
        Me.LayoutControlItem12.Text = "LayoutControlItem1"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LCGMultipleInterferers
        '
        Me.LCGMultipleInterferers.GroupBordersVisible = False
        Me.LCGMultipleInterferers.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LCIInterferersName})
        Me.LCGMultipleInterferers.Location = New System.Drawing.Point(0, 543)
        Me.LCGMultipleInterferers.Name = "LCGMultipleInterferers"
        Me.LCGMultipleInterferers.OptionsItemText.TextToControlDistance = 5
        Me.LCGMultipleInterferers.Size = New System.Drawing.Size(264, 68)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.MultiInterfererButton
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 7, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(264, 44)
        Me.LayoutControlItem7.Text = "LayoutControlItem5"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LCIInterferersName
        '
        Me.LCIInterferersName.Control = Me.InterferersName
        Me.LCIInterferersName.CustomizationFormText = "Step [s]"
        Me.LCIInterferersName.Location = New System.Drawing.Point(0, 44)
        Me.LCIInterferersName.Name = "LCIInterferersName"
        Me.LCIInterferersName.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCIInterferersName.Size = New System.Drawing.Size(264, 24)
        Me.LCIInterferersName.Text = "Interferers Name"
        Me.LCIInterferersName.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIInterferersName.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInterferersName.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.LabelSummary
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 513)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem13.Size = New System.Drawing.Size(964, 30)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'SimulationFileGeneratorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 611)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("SimulationFileGeneratorForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "SimulationFileGeneratorForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SETFILE GENERATOR"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.GridControlVictim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardViewVictim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlInterferer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardViewINterferer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterferersName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGVictimGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGInterfererGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGSFCGLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMultipleInterferers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterferersName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
