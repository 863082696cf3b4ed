<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultipleStationsLinkDisplayForm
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
    '  Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MultipleStationsLinkDisplayForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelTitle = New DevExpress.XtraEditors.LabelControl()
        Me.GridControlBudget = New DevExpress.XtraGrid.GridControl()
        Me.GridViewBudget = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControlINFO = New DevExpress.XtraGrid.GridControl()
        Me.GridViewINFO = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControlGeometry = New DevExpress.XtraGrid.GridControl()
        Me.GridViewGeometry = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.GridControlBudget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewBudget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlINFO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewINFO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlGeometry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewGeometry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelTitle)
        Me.LayoutControl1.Controls.Add(Me.GridControlBudget)
        Me.LayoutControl1.Controls.Add(Me.GridControlINFO)
        Me.LayoutControl1.Controls.Add(Me.GridControlGeometry)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.CloseButton)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(984, 575)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelTitle
        '
        Me.LabelTitle.Appearance.BackColor = System.Drawing.Color.Teal
        Me.LabelTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.LabelTitle.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelTitle.Appearance.Options.UseBackColor = True
        Me.LabelTitle.Appearance.Options.UseFont = True
        Me.LabelTitle.Appearance.Options.UseForeColor = True
        Me.LabelTitle.Appearance.Options.UseTextOptions = True
        Me.LabelTitle.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelTitle.Location = New System.Drawing.Point(2, 2)
        Me.LabelTitle.MinimumSize = New System.Drawing.Size(980, 20)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(980, 20)
        Me.LabelTitle.StyleController = Me.LayoutControl1
        Me.LabelTitle.TabIndex = 7
        Me.LabelTitle.Text = "LabelControl4"
        '
        'GridControlBudget
        '
        Me.GridControlBudget.Location = New System.Drawing.Point(2, 226)
        Me.GridControlBudget.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.GridControlBudget.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControlBudget.MainView = Me.GridViewBudget
        Me.GridControlBudget.MaximumSize = New System.Drawing.Size(0, 150)
        Me.GridControlBudget.MinimumSize = New System.Drawing.Size(0, 150)
        Me.GridControlBudget.Name = "GridControlBudget"
        Me.GridControlBudget.Size = New System.Drawing.Size(980, 150)
        Me.GridControlBudget.TabIndex = 6
        Me.GridControlBudget.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewBudget})
        '
        'GridViewBudget
        '
        Me.GridViewBudget.ActiveFilterEnabled = False
        Me.GridViewBudget.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridViewBudget.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.SlateGray
        Me.GridViewBudget.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewBudget.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewBudget.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewBudget.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewBudget.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewBudget.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewBudget.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridViewBudget.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridViewBudget.GridControl = Me.GridControlBudget
        Me.GridViewBudget.Name = "GridViewBudget"
        Me.GridViewBudget.OptionsBehavior.Editable = False
        Me.GridViewBudget.OptionsBehavior.ReadOnly = True
        Me.GridViewBudget.OptionsCustomization.AllowColumnMoving = False
        Me.GridViewBudget.OptionsCustomization.AllowFilter = False
        Me.GridViewBudget.OptionsCustomization.AllowGroup = False
        Me.GridViewBudget.OptionsCustomization.AllowSort = False
        Me.GridViewBudget.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridViewBudget.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridViewBudget.OptionsFilter.AllowFilterEditor = False
        Me.GridViewBudget.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.GridViewBudget.OptionsFilter.AllowMRUFilterList = False
        Me.GridViewBudget.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.GridViewBudget.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridViewBudget.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewBudget.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridViewBudget.OptionsSelection.EnableAppearanceHideSelection = False
        Me.GridViewBudget.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridViewBudget.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridViewBudget.OptionsSelection.ShowCheckBoxSelectorInPrintExport = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridViewBudget.OptionsView.AllowGlyphSkinning = True
        Me.GridViewBudget.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Full
        Me.GridViewBudget.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowOnlyInEditor
        Me.GridViewBudget.OptionsView.ShowDetailButtons = False
        Me.GridViewBudget.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridViewBudget.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.GridViewBudget.OptionsView.ShowGroupPanel = False
        '
        'GridControlINFO
        '
        Me.GridControlINFO.Location = New System.Drawing.Point(2, 397)
        Me.GridControlINFO.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.GridControlINFO.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControlINFO.MainView = Me.GridViewINFO
        Me.GridControlINFO.MaximumSize = New System.Drawing.Size(0, 150)
        Me.GridControlINFO.MinimumSize = New System.Drawing.Size(0, 150)
        Me.GridControlINFO.Name = "GridControlINFO"
        Me.GridControlINFO.Size = New System.Drawing.Size(980, 150)
        Me.GridControlINFO.TabIndex = 5
        Me.GridControlINFO.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewINFO})
        '
        'GridViewINFO
        '
        Me.GridViewINFO.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridViewINFO.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.SlateGray
        Me.GridViewINFO.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewINFO.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewINFO.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewINFO.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridViewINFO.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewINFO.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewINFO.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridViewINFO.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridViewINFO.GridControl = Me.GridControlINFO
        Me.GridViewINFO.Name = "GridViewINFO"
        Me.GridViewINFO.OptionsBehavior.Editable = False
        Me.GridViewINFO.OptionsBehavior.ReadOnly = True
        Me.GridViewINFO.OptionsCustomization.AllowColumnMoving = False
        Me.GridViewINFO.OptionsCustomization.AllowFilter = False
        Me.GridViewINFO.OptionsCustomization.AllowGroup = False
        Me.GridViewINFO.OptionsCustomization.AllowSort = False
        Me.GridViewINFO.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridViewINFO.OptionsFilter.AllowFilterEditor = False
        Me.GridViewINFO.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.GridViewINFO.OptionsFilter.AllowMRUFilterList = False
        Me.GridViewINFO.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.GridViewINFO.OptionsFind.AllowFindPanel = False
        Me.GridViewINFO.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewINFO.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridViewINFO.OptionsSelection.EnableAppearanceHideSelection = False
        Me.GridViewINFO.OptionsView.AllowGlyphSkinning = True
        Me.GridViewINFO.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Full
        Me.GridViewINFO.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowOnlyInEditor
        Me.GridViewINFO.OptionsView.ShowDetailButtons = False
        Me.GridViewINFO.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridViewINFO.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.GridViewINFO.OptionsView.ShowGroupPanel = False
        '
        'GridControlGeometry
        '
        Me.GridControlGeometry.Location = New System.Drawing.Point(2, 55)
        Me.GridControlGeometry.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.GridControlGeometry.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControlGeometry.MainView = Me.GridViewGeometry
        Me.GridControlGeometry.MaximumSize = New System.Drawing.Size(0, 150)
        Me.GridControlGeometry.MinimumSize = New System.Drawing.Size(0, 150)
        Me.GridControlGeometry.Name = "GridControlGeometry"
        Me.GridControlGeometry.Size = New System.Drawing.Size(980, 150)
        Me.GridControlGeometry.TabIndex = 4
        Me.GridControlGeometry.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGeometry})
        '
        'GridViewGeometry
        '
        Me.GridViewGeometry.ActiveFilterEnabled = False
        Me.GridViewGeometry.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridViewGeometry.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.SlateGray
        Me.GridViewGeometry.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewGeometry.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewGeometry.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewGeometry.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewGeometry.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewGeometry.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewGeometry.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridViewGeometry.FixedLineWidth = 1
        Me.GridViewGeometry.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridViewGeometry.GridControl = Me.GridControlGeometry
        Me.GridViewGeometry.Name = "GridViewGeometry"
        Me.GridViewGeometry.OptionsBehavior.Editable = False
        Me.GridViewGeometry.OptionsBehavior.ReadOnly = True
        Me.GridViewGeometry.OptionsCustomization.AllowColumnMoving = False
        Me.GridViewGeometry.OptionsCustomization.AllowFilter = False
        Me.GridViewGeometry.OptionsCustomization.AllowGroup = False
        Me.GridViewGeometry.OptionsCustomization.AllowSort = False
        Me.GridViewGeometry.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridViewGeometry.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridViewGeometry.OptionsFilter.AllowFilterEditor = False
        Me.GridViewGeometry.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.GridViewGeometry.OptionsFilter.AllowMRUFilterList = False
        Me.GridViewGeometry.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.GridViewGeometry.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewGeometry.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridViewGeometry.OptionsSelection.EnableAppearanceHideSelection = False
        Me.GridViewGeometry.OptionsView.AllowGlyphSkinning = True
        Me.GridViewGeometry.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Full
        Me.GridViewGeometry.OptionsView.ShowDetailButtons = False
        Me.GridViewGeometry.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridViewGeometry.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.GridViewGeometry.OptionsView.ShowGroupPanel = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(2, 38)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(980, 0)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(980, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(980, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "GEOMETRY"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Location = New System.Drawing.Point(2, 209)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(980, 0)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(980, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(980, 13)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "LINK BUDGET"
        '
        'CloseButton
        '
        Me.CloseButton.AllowFocus = False
        Me.CloseButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CloseButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CloseButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CloseButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CloseButton.Appearance.Options.UseBackColor = True
        Me.CloseButton.Appearance.Options.UseBorderColor = True
        Me.CloseButton.Appearance.Options.UseFont = True
        Me.CloseButton.Appearance.Options.UseForeColor = True
        Me.CloseButton.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.CloseButton.AppearanceHovered.Options.UseBackColor = True
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CloseButton.ImageOptions.Image = CType(resources.GetObject("CloseButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(2, 551)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(980, 22)
        Me.CloseButton.StyleController = Me.LayoutControl1
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "CLOSE"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Location = New System.Drawing.Point(2, 380)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(980, 0)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(980, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(980, 13)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "LINK INFO"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(984, 575)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.GridControlGeometry
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 53)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(984, 154)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GridControlINFO
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 395)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(984, 154)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl1
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 36)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(984, 17)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl2
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 207)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(984, 17)
        Me.LayoutControlItem4.Text = "LayoutControlItem1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.CloseButton
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 549)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(984, 26)
        Me.LayoutControlItem5.Text = "LayoutControlItem2"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.GridControlBudget
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 224)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(984, 154)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.LabelControl3
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 378)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(984, 17)
        Me.LayoutControlItem7.Text = "LayoutControlItem1"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.LabelTitle
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(984, 24)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 24)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(984, 12)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'MultipleStationsLinkDisplayForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 575)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MultipleStationsLinkDisplayForm"
        Me.Text = "Multiple Stations Display"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.GridControlBudget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewBudget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlINFO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewINFO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlGeometry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewGeometry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GridControlINFO As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewINFO As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControlGeometry As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewGeometry As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControlBudget As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewBudget As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
