<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HWparSubForm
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
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.NoiseTemp = New DevExpress.XtraEditors.TextEdit()
        Me.FeederLoss = New DevExpress.XtraEditors.TextEdit()
        Me.GT = New DevExpress.XtraEditors.TextEdit()
        Me.RXMatchedFilter = New DevExpress.XtraEditors.CheckButton()
        Me.sinxx = New DevExpress.XtraEditors.CheckButton()
        Me.sinxx2 = New DevExpress.XtraEditors.CheckButton()
        Me.LayoutControlGroupMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGHwPars = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIFeederLoss = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINoiseTemp = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIsinx2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRXMatchedFilter = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIsinx = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.NoiseTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeederLoss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGHwPars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFeederLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINoiseTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIsinx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRXMatchedFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIsinx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.NoiseTemp)
        Me.LayoutControl.Controls.Add(Me.FeederLoss)
        Me.LayoutControl.Controls.Add(Me.GT)
        Me.LayoutControl.Controls.Add(Me.RXMatchedFilter)
        Me.LayoutControl.Controls.Add(Me.sinxx)
        Me.LayoutControl.Controls.Add(Me.sinxx2)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.Root = Me.LayoutControlGroupMain
        Me.LayoutControl.Size = New System.Drawing.Size(490, 90)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'NoiseTemp
        '
        Me.NoiseTemp.Location = New System.Drawing.Point(8, 40)
        Me.NoiseTemp.Name = "NoiseTemp"
        Me.NoiseTemp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NoiseTemp.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.NoiseTemp.Properties.Appearance.Options.UseBackColor = True
        Me.NoiseTemp.Properties.Appearance.Options.UseBorderColor = True
        Me.NoiseTemp.Properties.Appearance.Options.UseTextOptions = True
        Me.NoiseTemp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NoiseTemp.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NoiseTemp.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.NoiseTemp.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NoiseTemp.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.NoiseTemp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.NoiseTemp.Size = New System.Drawing.Size(108, 20)
        Me.NoiseTemp.StyleController = Me.LayoutControl
        Me.NoiseTemp.TabIndex = 6
        '
        'FeederLoss
        '
        Me.FeederLoss.Location = New System.Drawing.Point(126, 40)
        Me.FeederLoss.Name = "FeederLoss"
        Me.FeederLoss.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.FeederLoss.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.FeederLoss.Properties.Appearance.Options.UseBackColor = True
        Me.FeederLoss.Properties.Appearance.Options.UseBorderColor = True
        Me.FeederLoss.Properties.Appearance.Options.UseTextOptions = True
        Me.FeederLoss.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.FeederLoss.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FeederLoss.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.FeederLoss.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.FeederLoss.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.FeederLoss.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.FeederLoss.Size = New System.Drawing.Size(100, 20)
        Me.FeederLoss.StyleController = Me.LayoutControl
        Me.FeederLoss.TabIndex = 5
        '
        'GT
        '
        Me.GT.Location = New System.Drawing.Point(236, 40)
        Me.GT.MaximumSize = New System.Drawing.Size(90, 0)
        Me.GT.Name = "GT"
        Me.GT.Properties.AllowFocused = False
        Me.GT.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.GT.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.GT.Properties.Appearance.Options.UseBackColor = True
        Me.GT.Properties.Appearance.Options.UseBorderColor = True
        Me.GT.Properties.Appearance.Options.UseTextOptions = True
        Me.GT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GT.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GT.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.GT.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GT.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GT.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.GT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GT.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.GT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GT.Properties.ReadOnly = True
        Me.GT.Size = New System.Drawing.Size(90, 20)
        Me.GT.StyleController = Me.LayoutControl
        Me.GT.TabIndex = 4
        '
        'RXMatchedFilter
        '
        Me.RXMatchedFilter.AllowFocus = False
        Me.RXMatchedFilter.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.RXMatchedFilter.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RXMatchedFilter.Appearance.ForeColor = System.Drawing.Color.White
        Me.RXMatchedFilter.Appearance.Options.UseBackColor = True
        Me.RXMatchedFilter.Appearance.Options.UseBorderColor = True
        Me.RXMatchedFilter.Appearance.Options.UseForeColor = True
        Me.RXMatchedFilter.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.RXMatchedFilter.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.RXMatchedFilter.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.RXMatchedFilter.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RXMatchedFilter.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.RXMatchedFilter.AppearancePressed.Options.UseBackColor = True
        Me.RXMatchedFilter.AppearancePressed.Options.UseBorderColor = True
        Me.RXMatchedFilter.AppearancePressed.Options.UseFont = True
        Me.RXMatchedFilter.AppearancePressed.Options.UseForeColor = True
        Me.RXMatchedFilter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RXMatchedFilter.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RXMatchedFilter.Location = New System.Drawing.Point(338, 2)
        Me.RXMatchedFilter.MaximumSize = New System.Drawing.Size(150, 0)
        Me.RXMatchedFilter.MinimumSize = New System.Drawing.Size(150, 38)
        Me.RXMatchedFilter.Name = "RXMatchedFilter"
        Me.RXMatchedFilter.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.RXMatchedFilter.Size = New System.Drawing.Size(150, 38)
        Me.RXMatchedFilter.StyleController = Me.LayoutControl
        Me.RXMatchedFilter.TabIndex = 19
        Me.RXMatchedFilter.Text = "Matched Filter"
        '
        'sinxx
        '
        Me.sinxx.AllowFocus = False
        Me.sinxx.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.sinxx.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.sinxx.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.sinxx.Appearance.Options.UseBackColor = True
        Me.sinxx.Appearance.Options.UseBorderColor = True
        Me.sinxx.Appearance.Options.UseForeColor = True
        Me.sinxx.AppearanceHovered.ForeColor = System.Drawing.Color.SlateGray
        Me.sinxx.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.sinxx.AppearanceHovered.Options.UseForeColor = True
        Me.sinxx.AppearancePressed.BackColor = System.Drawing.Color.DarkSlateGray
        Me.sinxx.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.sinxx.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sinxx.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.sinxx.AppearancePressed.Options.UseBackColor = True
        Me.sinxx.AppearancePressed.Options.UseBorderColor = True
        Me.sinxx.AppearancePressed.Options.UseFont = True
        Me.sinxx.AppearancePressed.Options.UseForeColor = True
        Me.sinxx.Checked = True
        Me.sinxx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sinxx.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.sinxx.Location = New System.Drawing.Point(338, 43)
        Me.sinxx.MaximumSize = New System.Drawing.Size(75, 25)
        Me.sinxx.MinimumSize = New System.Drawing.Size(75, 25)
        Me.sinxx.Name = "sinxx"
        Me.sinxx.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.sinxx.Size = New System.Drawing.Size(75, 25)
        Me.sinxx.StyleController = Me.LayoutControl
        Me.sinxx.TabIndex = 19
        Me.sinxx.Text = "sin(x)/x"
        '
        'sinxx2
        '
        Me.sinxx2.AllowFocus = False
        Me.sinxx2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.sinxx2.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.sinxx2.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.sinxx2.Appearance.Options.UseBackColor = True
        Me.sinxx2.Appearance.Options.UseBorderColor = True
        Me.sinxx2.Appearance.Options.UseForeColor = True
        Me.sinxx2.AppearanceHovered.ForeColor = System.Drawing.Color.SlateGray
        Me.sinxx2.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.sinxx2.AppearanceHovered.Options.UseForeColor = True
        Me.sinxx2.AppearancePressed.BackColor = System.Drawing.Color.DarkSlateGray
        Me.sinxx2.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.sinxx2.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sinxx2.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.sinxx2.AppearancePressed.Options.UseBackColor = True
        Me.sinxx2.AppearancePressed.Options.UseBorderColor = True
        Me.sinxx2.AppearancePressed.Options.UseFont = True
        Me.sinxx2.AppearancePressed.Options.UseForeColor = True
        Me.sinxx2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sinxx2.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.sinxx2.Location = New System.Drawing.Point(413, 43)
        Me.sinxx2.MaximumSize = New System.Drawing.Size(75, 25)
        Me.sinxx2.MinimumSize = New System.Drawing.Size(75, 25)
        Me.sinxx2.Name = "sinxx2"
        Me.sinxx2.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.sinxx2.Size = New System.Drawing.Size(75, 25)
        Me.sinxx2.StyleController = Me.LayoutControl
        Me.sinxx2.TabIndex = 19
        Me.sinxx2.Text = "sin(x2)/x2"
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
        Me.LayoutControlGroupMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.LCGHwPars, Me.LCIsinx2, Me.LCIRXMatchedFilter, Me.LCIsinx, Me.EmptySpaceItem4, Me.EmptySpaceItem2})
        Me.LayoutControlGroupMain.Name = "Root"
        Me.LayoutControlGroupMain.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroupMain.Size = New System.Drawing.Size(490, 90)
        Me.LayoutControlGroupMain.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(334, 0)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(1, 0)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(1, 69)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGHwPars
        '
        Me.LCGHwPars.CustomizationFormText = "Hardware parameters"
        Me.LCGHwPars.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIFeederLoss, Me.LCIGT, Me.LCINoiseTemp})
        Me.LCGHwPars.Location = New System.Drawing.Point(0, 0)
        Me.LCGHwPars.Name = "LCGHwPars"
        Me.LCGHwPars.OptionsItemText.TextToControlDistance = 5
        Me.LCGHwPars.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LCGHwPars.OptionsTableLayoutItem.RowIndex = 1
        Me.LCGHwPars.Size = New System.Drawing.Size(334, 69)
        Me.LCGHwPars.Text = "System Parameters"
        '
        'LCIFeederLoss
        '
        Me.LCIFeederLoss.Control = Me.FeederLoss
        Me.LCIFeederLoss.CustomizationFormText = "Feeder Loss [dB]"
        Me.LCIFeederLoss.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCIFeederLoss.Location = New System.Drawing.Point(118, 0)
        Me.LCIFeederLoss.MaxSize = New System.Drawing.Size(110, 0)
        Me.LCIFeederLoss.MinSize = New System.Drawing.Size(110, 45)
        Me.LCIFeederLoss.Name = "LCIFeederLoss"
        Me.LCIFeederLoss.Size = New System.Drawing.Size(110, 46)
        Me.LCIFeederLoss.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIFeederLoss.Text = "Feeder Loss [dB]"
        Me.LCIFeederLoss.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIFeederLoss.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIFeederLoss.TextSize = New System.Drawing.Size(81, 13)
        Me.LCIFeederLoss.TextToControlDistance = 2
        '
        'LCIGT
        '
        Me.LCIGT.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCIGT.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCIGT.Control = Me.GT
        Me.LCIGT.CustomizationFormText = "G/T [dB/K]"
        Me.LCIGT.Enabled = False
        Me.LCIGT.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCIGT.Location = New System.Drawing.Point(228, 0)
        Me.LCIGT.MaxSize = New System.Drawing.Size(100, 0)
        Me.LCIGT.MinSize = New System.Drawing.Size(100, 45)
        Me.LCIGT.Name = "LCIGT"
        Me.LCIGT.Size = New System.Drawing.Size(100, 46)
        Me.LCIGT.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIGT.Text = "G/T [dB/K]"
        Me.LCIGT.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIGT.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIGT.TextSize = New System.Drawing.Size(50, 13)
        Me.LCIGT.TextToControlDistance = 2
        '
        'LCINoiseTemp
        '
        Me.LCINoiseTemp.Control = Me.NoiseTemp
        Me.LCINoiseTemp.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCINoiseTemp.Location = New System.Drawing.Point(0, 0)
        Me.LCINoiseTemp.MaxSize = New System.Drawing.Size(118, 45)
        Me.LCINoiseTemp.MinSize = New System.Drawing.Size(118, 45)
        Me.LCINoiseTemp.Name = "LCINoiseTemp"
        Me.LCINoiseTemp.Size = New System.Drawing.Size(118, 46)
        Me.LCINoiseTemp.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCINoiseTemp.Text = "Noise Temperature [K]"
        Me.LCINoiseTemp.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCINoiseTemp.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCINoiseTemp.TextSize = New System.Drawing.Size(108, 13)
        Me.LCINoiseTemp.TextToControlDistance = 2
        '
        'LCIsinx2
        '
        Me.LCIsinx2.Control = Me.sinxx2
        Me.LCIsinx2.CustomizationFormText = "LCINoFiltering"
        Me.LCIsinx2.Location = New System.Drawing.Point(413, 42)
        Me.LCIsinx2.MaxSize = New System.Drawing.Size(77, 0)
        Me.LCIsinx2.MinSize = New System.Drawing.Size(77, 27)
        Me.LCIsinx2.Name = "LCIsinx2"
        Me.LCIsinx2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 1, 2)
        Me.LCIsinx2.Size = New System.Drawing.Size(77, 27)
        Me.LCIsinx2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIsinx2.Text = "LCINoFiltering"
        Me.LCIsinx2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIsinx2.TextVisible = False
        '
        'LCIRXMatchedFilter
        '
        Me.LCIRXMatchedFilter.Control = Me.RXMatchedFilter
        Me.LCIRXMatchedFilter.CustomizationFormText = "LCIRXMatchedFilter"
        Me.LCIRXMatchedFilter.Location = New System.Drawing.Point(336, 0)
        Me.LCIRXMatchedFilter.MaxSize = New System.Drawing.Size(142, 0)
        Me.LCIRXMatchedFilter.MinSize = New System.Drawing.Size(136, 42)
        Me.LCIRXMatchedFilter.Name = "LCIRXMatchedFilter"
        Me.LCIRXMatchedFilter.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRXMatchedFilter.Size = New System.Drawing.Size(154, 42)
        Me.LCIRXMatchedFilter.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIRXMatchedFilter.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIRXMatchedFilter.TextVisible = False
        '
        'LCIsinx
        '
        Me.LCIsinx.Control = Me.sinxx
        Me.LCIsinx.CustomizationFormText = "LCINoFiltering"
        Me.LCIsinx.Location = New System.Drawing.Point(336, 42)
        Me.LCIsinx.MaxSize = New System.Drawing.Size(77, 0)
        Me.LCIsinx.MinSize = New System.Drawing.Size(77, 27)
        Me.LCIsinx.Name = "LCIsinx"
        Me.LCIsinx.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 1, 2)
        Me.LCIsinx.Size = New System.Drawing.Size(77, 27)
        Me.LCIsinx.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIsinx.Text = "LCINoFiltering"
        Me.LCIsinx.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIsinx.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 69)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(490, 21)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(335, 0)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(1, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(1, 30)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(1, 69)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'HWparSubForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 90)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinMaskColor = System.Drawing.Color.White
        Me.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.SlateGray
        Me.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "HWparSubForm"
        Me.Text = "HWparSubForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.NoiseTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeederLoss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGHwPars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFeederLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINoiseTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIsinx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRXMatchedFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIsinx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroupMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents NoiseTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FeederLoss As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGHwPars As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCINoiseTemp As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIFeederLoss As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents RXMatchedFilter As DevExpress.XtraEditors.CheckButton
    Friend WithEvents sinxx As DevExpress.XtraEditors.CheckButton
    Friend WithEvents sinxx2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCIsinx2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRXMatchedFilter As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIsinx As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
