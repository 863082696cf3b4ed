<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PopUpAggregation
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
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonSubset = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonAggregation = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonStandard = New DevExpress.XtraEditors.SimpleButton()
        Me.StartDay = New DevExpress.XtraEditors.TextEdit()
        Me.EndDay = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCISatDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCISatDB2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIStartDay = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEndDay = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.StartDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStartDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEndDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.ButtonSubset)
        Me.LayoutControl1.Controls.Add(Me.ButtonAggregation)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.ButtonStandard)
        Me.LayoutControl1.Controls.Add(Me.StartDay)
        Me.LayoutControl1.Controls.Add(Me.EndDay)
        Me.LayoutControl1.Controls.Add(Me.LabelControl4)
        Me.LayoutControl1.Controls.Add(Me.LabelControl5)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(401, 210)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl3.Location = New System.Drawing.Point(30, 126)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(104, 0)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(104, 60)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(104, 60)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 43
        Me.LabelControl3.Text = "All data wil be loaded" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and rendered. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It could take a while."
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Location = New System.Drawing.Point(267, 126)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(104, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(104, 13)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 42
        Me.LabelControl2.Text = "Start - Stop [day]"
        '
        'ButtonSubset
        '
        Me.ButtonSubset.AllowFocus = False
        Me.ButtonSubset.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonSubset.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ButtonSubset.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonSubset.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ButtonSubset.Appearance.Options.UseBackColor = True
        Me.ButtonSubset.Appearance.Options.UseBorderColor = True
        Me.ButtonSubset.Appearance.Options.UseFont = True
        Me.ButtonSubset.Appearance.Options.UseForeColor = True
        Me.ButtonSubset.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ButtonSubset.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonSubset.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ButtonSubset.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonSubset.AppearanceHovered.Options.UseBorderColor = True
        Me.ButtonSubset.AppearanceHovered.Options.UseForeColor = True
        Me.ButtonSubset.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonSubset.AppearancePressed.Options.UseBorderColor = True
        Me.ButtonSubset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSubset.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ButtonSubset.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ButtonSubset.Location = New System.Drawing.Point(267, 82)
        Me.ButtonSubset.MaximumSize = New System.Drawing.Size(100, 40)
        Me.ButtonSubset.MinimumSize = New System.Drawing.Size(104, 40)
        Me.ButtonSubset.Name = "ButtonSubset"
        Me.ButtonSubset.Size = New System.Drawing.Size(104, 40)
        Me.ButtonSubset.StyleController = Me.LayoutControl1
        Me.ButtonSubset.TabIndex = 40
        Me.ButtonSubset.Text = "USE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SUBSET"
        Me.ButtonSubset.ToolTip = "Open Satellite DB management window"
        '
        'ButtonAggregation
        '
        Me.ButtonAggregation.AllowFocus = False
        Me.ButtonAggregation.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonAggregation.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ButtonAggregation.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonAggregation.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ButtonAggregation.Appearance.Options.UseBackColor = True
        Me.ButtonAggregation.Appearance.Options.UseBorderColor = True
        Me.ButtonAggregation.Appearance.Options.UseFont = True
        Me.ButtonAggregation.Appearance.Options.UseForeColor = True
        Me.ButtonAggregation.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ButtonAggregation.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonAggregation.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ButtonAggregation.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonAggregation.AppearanceHovered.Options.UseBorderColor = True
        Me.ButtonAggregation.AppearanceHovered.Options.UseForeColor = True
        Me.ButtonAggregation.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonAggregation.AppearancePressed.Options.UseBorderColor = True
        Me.ButtonAggregation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAggregation.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ButtonAggregation.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ButtonAggregation.Location = New System.Drawing.Point(148, 82)
        Me.ButtonAggregation.MaximumSize = New System.Drawing.Size(100, 40)
        Me.ButtonAggregation.MinimumSize = New System.Drawing.Size(104, 40)
        Me.ButtonAggregation.Name = "ButtonAggregation"
        Me.ButtonAggregation.Size = New System.Drawing.Size(104, 40)
        Me.ButtonAggregation.StyleController = Me.LayoutControl1
        Me.ButtonAggregation.TabIndex = 40
        Me.ButtonAggregation.Text = "USE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AGGREGATION"
        Me.ButtonAggregation.ToolTip = "Open Satellite DB management window"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(3, 7)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(394, 60)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(394, 60)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "The number of points to be rendered is very large." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please c" &
    "hoose:"
        '
        'ButtonStandard
        '
        Me.ButtonStandard.AllowFocus = False
        Me.ButtonStandard.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonStandard.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ButtonStandard.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonStandard.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ButtonStandard.Appearance.Options.UseBackColor = True
        Me.ButtonStandard.Appearance.Options.UseBorderColor = True
        Me.ButtonStandard.Appearance.Options.UseFont = True
        Me.ButtonStandard.Appearance.Options.UseForeColor = True
        Me.ButtonStandard.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ButtonStandard.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonStandard.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ButtonStandard.AppearanceHovered.Options.UseBackColor = True
        Me.ButtonStandard.AppearanceHovered.Options.UseBorderColor = True
        Me.ButtonStandard.AppearanceHovered.Options.UseForeColor = True
        Me.ButtonStandard.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.ButtonStandard.AppearancePressed.Options.UseBorderColor = True
        Me.ButtonStandard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStandard.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ButtonStandard.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ButtonStandard.Location = New System.Drawing.Point(30, 82)
        Me.ButtonStandard.MaximumSize = New System.Drawing.Size(100, 40)
        Me.ButtonStandard.MinimumSize = New System.Drawing.Size(104, 40)
        Me.ButtonStandard.Name = "ButtonStandard"
        Me.ButtonStandard.Size = New System.Drawing.Size(104, 40)
        Me.ButtonStandard.StyleController = Me.LayoutControl1
        Me.ButtonStandard.TabIndex = 40
        Me.ButtonStandard.Text = "IGNORE"
        Me.ButtonStandard.ToolTip = "Open Satellite DB management window"
        '
        'StartDay
        '
        Me.StartDay.Location = New System.Drawing.Point(267, 143)
        Me.StartDay.Name = "StartDay"
        Me.StartDay.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.StartDay.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.StartDay.Properties.Appearance.Options.UseBackColor = True
        Me.StartDay.Properties.Appearance.Options.UseBorderColor = True
        Me.StartDay.Properties.Appearance.Options.UseTextOptions = True
        Me.StartDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.StartDay.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDay.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.StartDay.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.StartDay.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.StartDay.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.StartDay.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.StartDay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.StartDay.Size = New System.Drawing.Size(50, 20)
        Me.StartDay.StyleController = Me.LayoutControl1
        Me.StartDay.TabIndex = 31
        '
        'EndDay
        '
        Me.EndDay.Location = New System.Drawing.Point(321, 143)
        Me.EndDay.Name = "EndDay"
        Me.EndDay.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EndDay.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EndDay.Properties.Appearance.Options.UseBackColor = True
        Me.EndDay.Properties.Appearance.Options.UseBorderColor = True
        Me.EndDay.Properties.Appearance.Options.UseTextOptions = True
        Me.EndDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EndDay.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDay.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.EndDay.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EndDay.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.EndDay.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.EndDay.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EndDay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.EndDay.Size = New System.Drawing.Size(50, 20)
        Me.EndDay.StyleController = Me.LayoutControl1
        Me.EndDay.TabIndex = 31
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl4.Location = New System.Drawing.Point(148, 126)
        Me.LabelControl4.MaximumSize = New System.Drawing.Size(104, 0)
        Me.LabelControl4.MinimumSize = New System.Drawing.Size(104, 60)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(104, 60)
        Me.LabelControl4.StyleController = Me.LayoutControl1
        Me.LabelControl4.TabIndex = 43
        Me.LabelControl4.Text = "Data aggregation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " is applied." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The criterion depends " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "upon parameter."
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl5.Location = New System.Drawing.Point(267, 167)
        Me.LabelControl5.MaximumSize = New System.Drawing.Size(104, 0)
        Me.LabelControl5.MinimumSize = New System.Drawing.Size(104, 40)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(104, 40)
        Me.LabelControl5.StyleController = Me.LayoutControl1
        Me.LabelControl5.TabIndex = 43
        Me.LabelControl5.Text = "A data subset is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "loaded and rendered." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Root})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(401, 210)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'Root
        '
        Me.Root.CustomizationFormText = "Root"
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.EmptySpaceItem1, Me.EmptySpaceItem3, Me.EmptySpaceItem2, Me.EmptySpaceItem4, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LCISatDB3, Me.EmptySpaceItem6, Me.LCISatDB1, Me.EmptySpaceItem5, Me.LCISatDB2, Me.LayoutControlItem5, Me.EmptySpaceItem8, Me.LayoutControlItem2, Me.LCIStartDay, Me.LCIEndDay})
        Me.Root.Location = New System.Drawing.Point(0, 0)
        Me.Root.Name = "item0"
        Me.Root.OptionsItemText.TextToControlDistance = 5
        Me.Root.Size = New System.Drawing.Size(401, 210)
        Me.Root.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.Root.Text = "Root"
        Me.Root.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 6, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(399, 68)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 79)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(27, 30)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(27, 129)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(372, 79)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(27, 30)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(27, 129)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(135, 79)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(10, 30)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(10, 129)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(253, 79)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(11, 129)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl3
        Me.LayoutControlItem3.Location = New System.Drawing.Point(27, 123)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(108, 64)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl4
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(145, 123)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(108, 64)
        Me.LayoutControlItem4.Text = "LayoutControlItem3"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LCISatDB3
        '
        Me.LCISatDB3.Control = Me.ButtonStandard
        Me.LCISatDB3.CustomizationFormText = "LCISatDB"
        Me.LCISatDB3.Location = New System.Drawing.Point(27, 79)
        Me.LCISatDB3.Name = "LCISatDB3"
        Me.LCISatDB3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB3.Size = New System.Drawing.Size(108, 44)
        Me.LCISatDB3.Text = "LCISatDB"
        Me.LCISatDB3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB3.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(27, 187)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(108, 21)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCISatDB1
        '
        Me.LCISatDB1.Control = Me.ButtonAggregation
        Me.LCISatDB1.CustomizationFormText = "LCISatDB"
        Me.LCISatDB1.Location = New System.Drawing.Point(145, 79)
        Me.LCISatDB1.Name = "LCISatDB1"
        Me.LCISatDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB1.Size = New System.Drawing.Size(108, 44)
        Me.LCISatDB1.Text = "YES"
        Me.LCISatDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB1.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(145, 187)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(108, 21)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCISatDB2
        '
        Me.LCISatDB2.Control = Me.ButtonSubset
        Me.LCISatDB2.CustomizationFormText = "LCISatDB"
        Me.LCISatDB2.Location = New System.Drawing.Point(264, 79)
        Me.LCISatDB2.Name = "LCISatDB2"
        Me.LCISatDB2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB2.Size = New System.Drawing.Size(108, 44)
        Me.LCISatDB2.Text = "LCISatDB"
        Me.LCISatDB2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB2.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LabelControl5
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(264, 164)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(108, 44)
        Me.LayoutControlItem5.Text = "LayoutControlItem3"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 68)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(399, 11)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl2
        Me.LayoutControlItem2.Location = New System.Drawing.Point(264, 123)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(108, 17)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCIStartDay
        '
        Me.LCIStartDay.Control = Me.StartDay
        Me.LCIStartDay.CustomizationFormText = "Bandwidth [kHz]"
        Me.LCIStartDay.Location = New System.Drawing.Point(264, 140)
        Me.LCIStartDay.Name = "LCIStartDay"
        Me.LCIStartDay.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIStartDay.Size = New System.Drawing.Size(54, 24)
        Me.LCIStartDay.Text = "From"
        Me.LCIStartDay.TextLocation = DevExpress.Utils.Locations.Right
        Me.LCIStartDay.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIStartDay.TextVisible = False
        '
        'LCIEndDay
        '
        Me.LCIEndDay.Control = Me.EndDay
        Me.LCIEndDay.CustomizationFormText = "Bandwidth [kHz]"
        Me.LCIEndDay.Location = New System.Drawing.Point(318, 140)
        Me.LCIEndDay.Name = "LCIEndDay"
        Me.LCIEndDay.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEndDay.Size = New System.Drawing.Size(54, 24)
        Me.LCIEndDay.Text = "From"
        Me.LCIEndDay.TextLocation = DevExpress.Utils.Locations.Right
        Me.LCIEndDay.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIEndDay.TextVisible = False
        '
        'PopUpAggregation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 210)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "PopUpAggregation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PopUpAggregation"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.StartDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStartDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEndDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ButtonSubset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ButtonAggregation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCISatDB2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCISatDB1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ButtonStandard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents StartDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIStartDay As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EndDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEndDay As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
End Class
