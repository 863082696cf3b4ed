<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InterfererForm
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InterfererForm))
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControlIR = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControlIT = New DevExpress.XtraEditors.PanelControl()
        Me.ButtonTX = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonRX = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl = New DevExpress.XtraGrid.GridControl()
        Me.CardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RemoveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.AddButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelSeparator = New DevExpress.XtraEditors.LabelControl()
        Me.EditButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIIRPanel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIITPanel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceRight = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIButtonTX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceTopCenter = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIButtonRX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGSummary = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIGrid = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRemoveButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAddButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAddButton1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceLeft = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCISeparator = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.PanelControlIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControlIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIRPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIITPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButtonTX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceTopCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButtonRX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRemoveButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAddButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAddButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISeparator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.LabelControl1)
        Me.LayoutControl.Controls.Add(Me.PanelControlIR)
        Me.LayoutControl.Controls.Add(Me.PanelControlIT)
        Me.LayoutControl.Controls.Add(Me.ButtonTX)
        Me.LayoutControl.Controls.Add(Me.ButtonRX)
        Me.LayoutControl.Controls.Add(Me.GridControl)
        Me.LayoutControl.Controls.Add(Me.RemoveButton)
        Me.LayoutControl.Controls.Add(Me.AddButton)
        Me.LayoutControl.Controls.Add(Me.LabelSeparator)
        Me.LayoutControl.Controls.Add(Me.EditButton)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LayoutControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.Root = Me.LayoutControlGroup
        Me.LayoutControl.Size = New System.Drawing.Size(996, 590)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(7, 470)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(0, 1)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(184, 1)
        Me.LabelControl1.StyleController = Me.LayoutControl
        Me.LabelControl1.TabIndex = 22
        '
        'PanelControlIR
        '
        Me.PanelControlIR.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControlIR.Appearance.Options.UseBackColor = True
        Me.PanelControlIR.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlIR.Location = New System.Drawing.Point(699, 38)
        Me.PanelControlIR.MaximumSize = New System.Drawing.Size(0, 547)
        Me.PanelControlIR.MinimumSize = New System.Drawing.Size(0, 547)
        Me.PanelControlIR.Name = "PanelControlIR"
        Me.PanelControlIR.Size = New System.Drawing.Size(280, 547)
        Me.PanelControlIR.TabIndex = 7
        '
        'PanelControlIT
        '
        Me.PanelControlIT.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControlIT.Appearance.Options.UseBackColor = True
        Me.PanelControlIT.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlIT.Location = New System.Drawing.Point(199, 38)
        Me.PanelControlIT.MaximumSize = New System.Drawing.Size(0, 547)
        Me.PanelControlIT.MinimumSize = New System.Drawing.Size(0, 547)
        Me.PanelControlIT.Name = "PanelControlIT"
        Me.PanelControlIT.Size = New System.Drawing.Size(490, 547)
        Me.PanelControlIT.TabIndex = 6
        '
        'ButtonTX
        '
        Me.ButtonTX.AllowFocus = False
        Me.ButtonTX.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonTX.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ButtonTX.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonTX.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ButtonTX.Appearance.Options.UseBackColor = True
        Me.ButtonTX.Appearance.Options.UseBorderColor = True
        Me.ButtonTX.Appearance.Options.UseFont = True
        Me.ButtonTX.Appearance.Options.UseForeColor = True
        Me.ButtonTX.AppearanceDisabled.BackColor = System.Drawing.Color.DarkRed
        Me.ButtonTX.AppearanceDisabled.BorderColor = System.Drawing.Color.Black
        Me.ButtonTX.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ButtonTX.AppearanceDisabled.Options.UseBackColor = True
        Me.ButtonTX.AppearanceDisabled.Options.UseBorderColor = True
        Me.ButtonTX.AppearanceDisabled.Options.UseForeColor = True
        Me.ButtonTX.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ButtonTX.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonTX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTX.Location = New System.Drawing.Point(201, 2)
        Me.ButtonTX.MaximumSize = New System.Drawing.Size(0, 30)
        Me.ButtonTX.MinimumSize = New System.Drawing.Size(0, 30)
        Me.ButtonTX.Name = "ButtonTX"
        Me.ButtonTX.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ButtonTX.Size = New System.Drawing.Size(256, 30)
        Me.ButtonTX.StyleController = Me.LayoutControl
        Me.ButtonTX.TabIndex = 10
        Me.ButtonTX.Text = "SimpleButton1"
        '
        'ButtonRX
        '
        Me.ButtonRX.AllowFocus = False
        Me.ButtonRX.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonRX.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ButtonRX.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonRX.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ButtonRX.Appearance.Options.UseBackColor = True
        Me.ButtonRX.Appearance.Options.UseBorderColor = True
        Me.ButtonRX.Appearance.Options.UseFont = True
        Me.ButtonRX.Appearance.Options.UseForeColor = True
        Me.ButtonRX.AppearanceDisabled.BackColor = System.Drawing.Color.DarkRed
        Me.ButtonRX.AppearanceDisabled.BorderColor = System.Drawing.Color.Black
        Me.ButtonRX.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ButtonRX.AppearanceDisabled.Options.UseBackColor = True
        Me.ButtonRX.AppearanceDisabled.Options.UseBorderColor = True
        Me.ButtonRX.AppearanceDisabled.Options.UseForeColor = True
        Me.ButtonRX.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ButtonRX.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonRX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRX.Location = New System.Drawing.Point(471, 2)
        Me.ButtonRX.MaximumSize = New System.Drawing.Size(0, 30)
        Me.ButtonRX.MinimumSize = New System.Drawing.Size(0, 30)
        Me.ButtonRX.Name = "ButtonRX"
        Me.ButtonRX.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ButtonRX.Size = New System.Drawing.Size(506, 30)
        Me.ButtonRX.StyleController = Me.LayoutControl
        Me.ButtonRX.TabIndex = 10
        Me.ButtonRX.Text = "SimpleButton1"
        '
        'GridControl
        '
        Me.GridControl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridControl.Font = New System.Drawing.Font("Tahoma", 7.25!)
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl.Location = New System.Drawing.Point(5, 5)
        Me.GridControl.MainView = Me.CardView1
        Me.GridControl.MaximumSize = New System.Drawing.Size(190, 0)
        Me.GridControl.MinimumSize = New System.Drawing.Size(190, 0)
        Me.GridControl.Name = "GridControl"
        Me.GridControl.Size = New System.Drawing.Size(190, 465)
        Me.GridControl.TabIndex = 20
        Me.GridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CardView1})
        '
        'CardView1
        '
        Me.CardView1.ActiveFilterEnabled = False
        Me.CardView1.Appearance.Card.BackColor = System.Drawing.Color.White
        Me.CardView1.Appearance.Card.ForeColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.Card.Options.UseBackColor = True
        Me.CardView1.Appearance.Card.Options.UseForeColor = True
        Me.CardView1.Appearance.CardCaption.BackColor = System.Drawing.Color.Silver
        Me.CardView1.Appearance.CardCaption.BackColor2 = System.Drawing.Color.Gainsboro
        Me.CardView1.Appearance.CardCaption.BorderColor = System.Drawing.Color.Silver
        Me.CardView1.Appearance.CardCaption.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.CardView1.Appearance.CardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.CardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.CardCaption.Options.UseForeColor = True
        Me.CardView1.Appearance.CardExpandButton.ForeColor = System.Drawing.Color.SlateGray
        Me.CardView1.Appearance.CardExpandButton.Options.UseForeColor = True
        Me.CardView1.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.CardView1.Appearance.EmptySpace.Options.UseBackColor = True
        Me.CardView1.Appearance.FieldValue.Options.UseTextOptions = True
        Me.CardView1.Appearance.FieldValue.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CardView1.Appearance.FocusedCardCaption.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CardView1.Appearance.FocusedCardCaption.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardView1.Appearance.FocusedCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardView1.Appearance.FocusedCardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.FocusedCardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.FocusedCardCaption.Options.UseForeColor = True
        Me.CardView1.Appearance.HideSelectionCardCaption.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CardView1.Appearance.HideSelectionCardCaption.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardView1.Appearance.HideSelectionCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardView1.Appearance.HideSelectionCardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.HideSelectionCardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.HideSelectionCardCaption.Options.UseForeColor = True
        Me.CardView1.Appearance.SelectedCardCaption.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CardView1.Appearance.SelectedCardCaption.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CardView1.Appearance.SelectedCardCaption.ForeColor = System.Drawing.Color.White
        Me.CardView1.Appearance.SelectedCardCaption.Options.UseBackColor = True
        Me.CardView1.Appearance.SelectedCardCaption.Options.UseBorderColor = True
        Me.CardView1.Appearance.SelectedCardCaption.Options.UseForeColor = True
        Me.CardView1.Appearance.SeparatorLine.BackColor = System.Drawing.Color.Transparent
        Me.CardView1.Appearance.SeparatorLine.Options.UseBackColor = True
        Me.CardView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CardView1.CardCaptionFormat = "Interferer #{0} "
        Me.CardView1.CardScrollButtonBorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CardView1.CardWidth = 168
        Me.CardView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.CardView1.GridControl = Me.GridControl
        Me.CardView1.MaximumCardColumns = 1
        Me.CardView1.Name = "CardView1"
        Me.CardView1.OptionsBehavior.FocusLeaveOnTab = True
        Me.CardView1.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.CardView1.OptionsFind.AllowFindPanel = False
        Me.CardView1.OptionsFind.HighlightFindResults = False
        Me.CardView1.OptionsFind.ShowClearButton = False
        Me.CardView1.OptionsFind.ShowCloseButton = False
        Me.CardView1.OptionsFind.ShowFindButton = False
        Me.CardView1.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.CardView1.OptionsView.ShowFieldCaptions = False
        Me.CardView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.CardView1.OptionsView.ShowHorzScrollBar = False
        Me.CardView1.OptionsView.ShowLines = False
        Me.CardView1.OptionsView.ShowQuickCustomizeButton = False
        Me.CardView1.PaintStyleName = "Flat"
        Me.CardView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "SYSTEMS"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "TRANSMITTER"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn2.OptionsColumn.AllowMove = False
        Me.GridColumn2.OptionsColumn.AllowShowHide = False
        Me.GridColumn2.OptionsColumn.AllowSize = False
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "RECEIVER"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn3.OptionsColumn.AllowMove = False
        Me.GridColumn3.OptionsColumn.AllowShowHide = False
        Me.GridColumn3.OptionsColumn.AllowSize = False
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "FREQUENCY"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn4.OptionsColumn.AllowMove = False
        Me.GridColumn4.OptionsColumn.AllowShowHide = False
        Me.GridColumn4.OptionsColumn.AllowSize = False
        Me.GridColumn4.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn4.OptionsFilter.AllowFilter = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "SUBSET"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'RemoveButton
        '
        Me.RemoveButton.AllowFocus = False
        Me.RemoveButton.Appearance.BackColor = System.Drawing.Color.IndianRed
        Me.RemoveButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RemoveButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RemoveButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.RemoveButton.Appearance.Options.UseBackColor = True
        Me.RemoveButton.Appearance.Options.UseBorderColor = True
        Me.RemoveButton.Appearance.Options.UseFont = True
        Me.RemoveButton.Appearance.Options.UseForeColor = True
        Me.RemoveButton.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.RemoveButton.AppearanceHovered.Options.UseBackColor = True
        Me.RemoveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RemoveButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.RemoveButton.ImageOptions.ImageUri.Uri = "Delete;Size32x32;GrayScaled"
        Me.RemoveButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.RemoveButton.Location = New System.Drawing.Point(125, 473)
        Me.RemoveButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RemoveButton.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RemoveButton.Name = "RemoveButton"
        Me.RemoveButton.Size = New System.Drawing.Size(66, 61)
        Me.RemoveButton.StyleController = Me.LayoutControl
        Me.RemoveButton.TabIndex = 21
        Me.RemoveButton.Text = "Remove"
        '
        'AddButton
        '
        Me.AddButton.AllowFocus = False
        Me.AddButton.Appearance.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.AddButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.AddButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AddButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.AddButton.Appearance.Options.UseBackColor = True
        Me.AddButton.Appearance.Options.UseBorderColor = True
        Me.AddButton.Appearance.Options.UseFont = True
        Me.AddButton.Appearance.Options.UseForeColor = True
        Me.AddButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkGreen
        Me.AddButton.AppearanceHovered.Options.UseBackColor = True
        Me.AddButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AddButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.AddButton.ImageOptions.ImageUri.Uri = "Add;Size32x32;GrayScaled"
        Me.AddButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.AddButton.Location = New System.Drawing.Point(7, 473)
        Me.AddButton.Margin = New System.Windows.Forms.Padding(0)
        Me.AddButton.MinimumSize = New System.Drawing.Size(96, 50)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(114, 61)
        Me.AddButton.StyleController = Me.LayoutControl
        Me.AddButton.TabIndex = 19
        Me.AddButton.Text = "Add"
        '
        'LabelSeparator
        '
        Me.LabelSeparator.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelSeparator.Appearance.Options.UseBackColor = True
        Me.LabelSeparator.Location = New System.Drawing.Point(693, 54)
        Me.LabelSeparator.MaximumSize = New System.Drawing.Size(2, 0)
        Me.LabelSeparator.MinimumSize = New System.Drawing.Size(2, 0)
        Me.LabelSeparator.Name = "LabelSeparator"
        Me.LabelSeparator.Size = New System.Drawing.Size(2, 526)
        Me.LabelSeparator.StyleController = Me.LayoutControl
        Me.LabelSeparator.TabIndex = 12
        '
        'EditButton
        '
        Me.EditButton.AllowFocus = False
        Me.EditButton.Appearance.BackColor = System.Drawing.Color.White
        Me.EditButton.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EditButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.EditButton.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.EditButton.Appearance.Options.UseBackColor = True
        Me.EditButton.Appearance.Options.UseBorderColor = True
        Me.EditButton.Appearance.Options.UseFont = True
        Me.EditButton.Appearance.Options.UseForeColor = True
        Me.EditButton.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.EditButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.EditButton.AppearanceHovered.Options.UseBackColor = True
        Me.EditButton.AppearanceHovered.Options.UseForeColor = True
        Me.EditButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EditButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.EditButton.ImageOptions.Image = CType(resources.GetObject("EditButton.ImageOptions.Image"), System.Drawing.Image)
        Me.EditButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.EditButton.ImageOptions.ImageUri.Uri = "Add;Size32x32;GrayScaled"
        Me.EditButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.EditButton.Location = New System.Drawing.Point(7, 538)
        Me.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.EditButton.MaximumSize = New System.Drawing.Size(0, 40)
        Me.EditButton.MinimumSize = New System.Drawing.Size(46, 40)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(184, 40)
        Me.EditButton.StyleController = Me.LayoutControl
        Me.EditButton.TabIndex = 19
        Me.EditButton.Text = "Multiple Edit Utility"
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
        Me.LayoutControlGroup.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIIRPanel, Me.LCIITPanel, Me.EmptySpaceRight, Me.LayoutControlGroup1, Me.LCGSummary, Me.EmptySpaceLeft, Me.LCISeparator})
        Me.LayoutControlGroup.Name = "Root"
        Me.LayoutControlGroup.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup.Size = New System.Drawing.Size(996, 590)
        Me.LayoutControlGroup.TextVisible = False
        '
        'LCIIRPanel
        '
        Me.LCIIRPanel.Control = Me.PanelControlIR
        Me.LCIIRPanel.Location = New System.Drawing.Point(699, 34)
        Me.LCIIRPanel.MaxSize = New System.Drawing.Size(280, 556)
        Me.LCIIRPanel.MinSize = New System.Drawing.Size(280, 556)
        Me.LCIIRPanel.Name = "LCIIRPanel"
        Me.LCIIRPanel.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 4, 0)
        Me.LCIIRPanel.Size = New System.Drawing.Size(280, 556)
        Me.LCIIRPanel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIIRPanel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIIRPanel.TextVisible = False
        '
        'LCIITPanel
        '
        Me.LCIITPanel.Control = Me.PanelControlIT
        Me.LCIITPanel.Location = New System.Drawing.Point(199, 34)
        Me.LCIITPanel.MaxSize = New System.Drawing.Size(490, 556)
        Me.LCIITPanel.MinSize = New System.Drawing.Size(490, 556)
        Me.LCIITPanel.Name = "LCIITPanel"
        Me.LCIITPanel.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 4, 0)
        Me.LCIITPanel.Size = New System.Drawing.Size(490, 556)
        Me.LCIITPanel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIITPanel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIITPanel.TextVisible = False
        '
        'EmptySpaceRight
        '
        Me.EmptySpaceRight.AllowHotTrack = False
        Me.EmptySpaceRight.Location = New System.Drawing.Point(979, 0)
        Me.EmptySpaceRight.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptySpaceRight.Name = "EmptySpaceRight"
        Me.EmptySpaceRight.Size = New System.Drawing.Size(17, 590)
        Me.EmptySpaceRight.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceRight.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIButtonTX, Me.EmptySpaceTopCenter, Me.LCIButtonRX})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(199, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(780, 34)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        '
        'LCIButtonTX
        '
        Me.LCIButtonTX.Control = Me.ButtonTX
        Me.LCIButtonTX.CustomizationFormText = "LayoutControlItem1"
        Me.LCIButtonTX.Location = New System.Drawing.Point(0, 0)
        Me.LCIButtonTX.Name = "LCIButtonTX"
        Me.LCIButtonTX.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIButtonTX.Size = New System.Drawing.Size(260, 34)
        Me.LCIButtonTX.Text = "LayoutControlItem1"
        Me.LCIButtonTX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButtonTX.TextVisible = False
        '
        'EmptySpaceTopCenter
        '
        Me.EmptySpaceTopCenter.AllowHotTrack = False
        Me.EmptySpaceTopCenter.Location = New System.Drawing.Point(260, 0)
        Me.EmptySpaceTopCenter.MaxSize = New System.Drawing.Size(10, 34)
        Me.EmptySpaceTopCenter.MinSize = New System.Drawing.Size(8, 34)
        Me.EmptySpaceTopCenter.Name = "EmptySpaceTopCenter"
        Me.EmptySpaceTopCenter.Size = New System.Drawing.Size(10, 34)
        Me.EmptySpaceTopCenter.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceTopCenter.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIButtonRX
        '
        Me.LCIButtonRX.Control = Me.ButtonRX
        Me.LCIButtonRX.CustomizationFormText = "LayoutControlItem1"
        Me.LCIButtonRX.Location = New System.Drawing.Point(270, 0)
        Me.LCIButtonRX.Name = "LCIButtonRX"
        Me.LCIButtonRX.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIButtonRX.Size = New System.Drawing.Size(510, 34)
        Me.LCIButtonRX.Text = "LayoutControlItem1"
        Me.LCIButtonRX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButtonRX.TextVisible = False
        '
        'LCGSummary
        '
        Me.LCGSummary.CustomizationFormText = "Interferer Summary"
        Me.LCGSummary.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIGrid, Me.LCIRemoveButton, Me.LCIAddButton, Me.LCIAddButton1, Me.LayoutControlItem1})
        Me.LCGSummary.Location = New System.Drawing.Point(0, 0)
        Me.LCGSummary.Name = "LCGSummary"
        Me.LCGSummary.OptionsItemText.TextToControlDistance = 5
        Me.LCGSummary.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCGSummary.Size = New System.Drawing.Size(198, 590)
        Me.LCGSummary.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 7)
        Me.LCGSummary.Text = "Interferer Summary"
        Me.LCGSummary.TextVisible = False
        '
        'LCIGrid
        '
        Me.LCIGrid.Control = Me.GridControl
        Me.LCIGrid.CustomizationFormText = "LCIGrid"
        Me.LCIGrid.Location = New System.Drawing.Point(0, 0)
        Me.LCIGrid.MaxSize = New System.Drawing.Size(188, 0)
        Me.LCIGrid.MinSize = New System.Drawing.Size(110, 30)
        Me.LCIGrid.Name = "LCIGrid"
        Me.LCIGrid.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCIGrid.Size = New System.Drawing.Size(188, 465)
        Me.LCIGrid.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIGrid.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGrid.TextVisible = False
        '
        'LCIRemoveButton
        '
        Me.LCIRemoveButton.Control = Me.RemoveButton
        Me.LCIRemoveButton.CustomizationFormText = "LCIRemoveButton"
        Me.LCIRemoveButton.Location = New System.Drawing.Point(118, 466)
        Me.LCIRemoveButton.MaxSize = New System.Drawing.Size(70, 0)
        Me.LCIRemoveButton.MinSize = New System.Drawing.Size(70, 50)
        Me.LCIRemoveButton.Name = "LCIRemoveButton"
        Me.LCIRemoveButton.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRemoveButton.Size = New System.Drawing.Size(70, 65)
        Me.LCIRemoveButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIRemoveButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIRemoveButton.TextVisible = False
        '
        'LCIAddButton
        '
        Me.LCIAddButton.Control = Me.AddButton
        Me.LCIAddButton.CustomizationFormText = "LCIAddButton"
        Me.LCIAddButton.Location = New System.Drawing.Point(0, 466)
        Me.LCIAddButton.MaxSize = New System.Drawing.Size(0, 65)
        Me.LCIAddButton.MinSize = New System.Drawing.Size(100, 60)
        Me.LCIAddButton.Name = "LCIAddButton"
        Me.LCIAddButton.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAddButton.Size = New System.Drawing.Size(118, 65)
        Me.LCIAddButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAddButton.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAddButton.TextVisible = False
        '
        'LCIAddButton1
        '
        Me.LCIAddButton1.Control = Me.EditButton
        Me.LCIAddButton1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIAddButton1.CustomizationFormText = "LCIAddButton"
        Me.LCIAddButton1.Location = New System.Drawing.Point(0, 531)
        Me.LCIAddButton1.Name = "LCIAddButton1"
        Me.LCIAddButton1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAddButton1.Size = New System.Drawing.Size(188, 44)
        Me.LCIAddButton1.Text = "LCIAddButton"
        Me.LCIAddButton1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAddButton1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 465)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(188, 1)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceLeft
        '
        Me.EmptySpaceLeft.AllowHotTrack = False
        Me.EmptySpaceLeft.Location = New System.Drawing.Point(198, 0)
        Me.EmptySpaceLeft.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptySpaceLeft.Name = "EmptySpaceLeft"
        Me.EmptySpaceLeft.Size = New System.Drawing.Size(1, 590)
        Me.EmptySpaceLeft.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceLeft.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCISeparator
        '
        Me.LCISeparator.Control = Me.LabelSeparator
        Me.LCISeparator.CustomizationFormText = "LCISeparator"
        Me.LCISeparator.Location = New System.Drawing.Point(689, 34)
        Me.LCISeparator.MaxSize = New System.Drawing.Size(10, 0)
        Me.LCISeparator.MinSize = New System.Drawing.Size(10, 23)
        Me.LCISeparator.Name = "LCISeparator"
        Me.LCISeparator.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 20, 10)
        Me.LCISeparator.Size = New System.Drawing.Size(10, 556)
        Me.LCISeparator.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISeparator.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISeparator.TextVisible = False
        '
        'InterfererForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(996, 590)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "InterfererForm"
        Me.Text = "InterfererForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.PanelControlIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControlIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIRPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIITPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButtonTX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceTopCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButtonRX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRemoveButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAddButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAddButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISeparator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PanelControlIR As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControlIT As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIIRPanel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIITPanel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ButtonTX As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIButtonTX As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ButtonRX As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIButtonRX As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceLeft As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceRight As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceTopCenter As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents CardView1 As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RemoveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AddButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCGSummary As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIGrid As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRemoveButton As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAddButton As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelSeparator As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCISeparator As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EditButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIAddButton1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
