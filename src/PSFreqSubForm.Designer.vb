<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSFreqSubForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PSFreqSubForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.RS2017 = New DevExpress.XtraEditors.CheckButton()
        Me.OpenArea = New DevExpress.XtraEditors.SimpleButton()
        Me.Bandwidth = New DevExpress.XtraEditors.TextEdit()
        Me.TechDeg = New DevExpress.XtraEditors.TextEdit()
        Me.Frequency = New DevExpress.XtraEditors.TextEdit()
        Me.LCGMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGHwPars = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIBandwidth = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITechDeg = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFrequency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIOpenArea = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ReportGenerator1 = New DevExpress.XtraReports.ReportGeneration.ReportGenerator(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Bandwidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechDeg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGHwPars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBandwidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITechDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIOpenArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.RS2017)
        Me.LayoutControl1.Controls.Add(Me.OpenArea)
        Me.LayoutControl1.Controls.Add(Me.Bandwidth)
        Me.LayoutControl1.Controls.Add(Me.TechDeg)
        Me.LayoutControl1.Controls.Add(Me.Frequency)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LCGMain
        Me.LayoutControl1.Size = New System.Drawing.Size(490, 90)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'RS2017
        '
        Me.RS2017.AllowFocus = False
        Me.RS2017.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.RS2017.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RS2017.Appearance.ForeColor = System.Drawing.Color.White
        Me.RS2017.Appearance.Options.UseBackColor = True
        Me.RS2017.Appearance.Options.UseBorderColor = True
        Me.RS2017.Appearance.Options.UseForeColor = True
        Me.RS2017.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.RS2017.AppearancePressed.Options.UseBackColor = True
        Me.RS2017.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RS2017.Location = New System.Drawing.Point(3, 68)
        Me.RS2017.Name = "RS2017"
        Me.RS2017.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.RS2017.Size = New System.Drawing.Size(459, 20)
        Me.RS2017.StyleController = Me.LayoutControl1
        Me.RS2017.TabIndex = 23
        Me.RS2017.Text = "CheckButton1"
        '
        'OpenArea
        '
        Me.OpenArea.AllowFocus = False
        Me.OpenArea.Appearance.BackColor = System.Drawing.Color.ForestGreen
        Me.OpenArea.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.OpenArea.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenArea.Appearance.ForeColor = System.Drawing.Color.White
        Me.OpenArea.Appearance.Options.UseBackColor = True
        Me.OpenArea.Appearance.Options.UseBorderColor = True
        Me.OpenArea.Appearance.Options.UseFont = True
        Me.OpenArea.Appearance.Options.UseForeColor = True
        Me.OpenArea.AppearanceHovered.BackColor = System.Drawing.Color.DarkGreen
        Me.OpenArea.AppearanceHovered.Options.UseBackColor = True
        Me.OpenArea.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenArea.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.OpenArea.ImageOptions.Image = CType(resources.GetObject("OpenArea.ImageOptions.Image"), System.Drawing.Image)
        Me.OpenArea.Location = New System.Drawing.Point(463, 68)
        Me.OpenArea.MaximumSize = New System.Drawing.Size(20, 20)
        Me.OpenArea.MinimumSize = New System.Drawing.Size(24, 20)
        Me.OpenArea.Name = "OpenArea"
        Me.OpenArea.Size = New System.Drawing.Size(24, 20)
        Me.OpenArea.StyleController = Me.LayoutControl1
        Me.OpenArea.TabIndex = 22
        '
        'Bandwidth
        '
        Me.Bandwidth.Location = New System.Drawing.Point(8, 40)
        Me.Bandwidth.Name = "Bandwidth"
        Me.Bandwidth.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Bandwidth.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Bandwidth.Properties.Appearance.Options.UseBackColor = True
        Me.Bandwidth.Properties.Appearance.Options.UseBorderColor = True
        Me.Bandwidth.Properties.Appearance.Options.UseTextOptions = True
        Me.Bandwidth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Bandwidth.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Bandwidth.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Bandwidth.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Bandwidth.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Bandwidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Bandwidth.Size = New System.Drawing.Size(152, 20)
        Me.Bandwidth.StyleController = Me.LayoutControl1
        Me.Bandwidth.TabIndex = 6
        '
        'TechDeg
        '
        Me.TechDeg.Location = New System.Drawing.Point(170, 40)
        Me.TechDeg.Name = "TechDeg"
        Me.TechDeg.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TechDeg.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TechDeg.Properties.Appearance.Options.UseBackColor = True
        Me.TechDeg.Properties.Appearance.Options.UseBorderColor = True
        Me.TechDeg.Properties.Appearance.Options.UseTextOptions = True
        Me.TechDeg.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TechDeg.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TechDeg.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.TechDeg.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TechDeg.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.TechDeg.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TechDeg.Size = New System.Drawing.Size(150, 20)
        Me.TechDeg.StyleController = Me.LayoutControl1
        Me.TechDeg.TabIndex = 5
        '
        'Frequency
        '
        Me.Frequency.Location = New System.Drawing.Point(330, 40)
        Me.Frequency.Name = "Frequency"
        Me.Frequency.Properties.AllowFocused = False
        Me.Frequency.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Frequency.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Frequency.Properties.Appearance.Options.UseBackColor = True
        Me.Frequency.Properties.Appearance.Options.UseBorderColor = True
        Me.Frequency.Properties.Appearance.Options.UseTextOptions = True
        Me.Frequency.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Frequency.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Frequency.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.Frequency.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Frequency.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Frequency.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Frequency.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Frequency.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Frequency.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Frequency.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Frequency.Size = New System.Drawing.Size(152, 20)
        Me.Frequency.StyleController = Me.LayoutControl1
        Me.Frequency.TabIndex = 4
        '
        'LCGMain
        '
        Me.LCGMain.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGMain.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGMain.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LCGMain.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LCGMain.AppearanceGroup.Options.UseBackColor = True
        Me.LCGMain.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGMain.AppearanceGroup.Options.UseFont = True
        Me.LCGMain.AppearanceGroup.Options.UseForeColor = True
        Me.LCGMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGMain.GroupBordersVisible = False
        Me.LCGMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGHwPars, Me.LCIOpenArea, Me.LayoutControlItem1})
        Me.LCGMain.Name = "Root"
        Me.LCGMain.OptionsItemText.TextToControlDistance = 2
        Me.LCGMain.Size = New System.Drawing.Size(490, 90)
        Me.LCGMain.TextVisible = False
        '
        'LCGHwPars
        '
        Me.LCGHwPars.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGHwPars.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGHwPars.CustomizationFormText = "Hardware parameters"
        Me.LCGHwPars.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIBandwidth, Me.LCITechDeg, Me.LCIFrequency})
        Me.LCGHwPars.Location = New System.Drawing.Point(0, 0)
        Me.LCGHwPars.Name = "LCGHwPars"
        Me.LCGHwPars.OptionsItemText.TextToControlDistance = 2
        Me.LCGHwPars.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LCGHwPars.OptionsTableLayoutItem.RowIndex = 1
        Me.LCGHwPars.Size = New System.Drawing.Size(490, 68)
        Me.LCGHwPars.Text = "Sensor System Parameters"
        '
        'LCIBandwidth
        '
        Me.LCIBandwidth.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIBandwidth.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIBandwidth.Control = Me.Bandwidth
        Me.LCIBandwidth.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCIBandwidth.Location = New System.Drawing.Point(0, 0)
        Me.LCIBandwidth.Name = "LCIBandwidth"
        Me.LCIBandwidth.Size = New System.Drawing.Size(162, 45)
        Me.LCIBandwidth.Text = "Bandwidth [kHz]"
        Me.LCIBandwidth.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIBandwidth.TextSize = New System.Drawing.Size(122, 13)
        '
        'LCITechDeg
        '
        Me.LCITechDeg.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCITechDeg.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCITechDeg.Control = Me.TechDeg
        Me.LCITechDeg.CustomizationFormText = "Feeder Loss [dB]"
        Me.LCITechDeg.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCITechDeg.Location = New System.Drawing.Point(162, 0)
        Me.LCITechDeg.Name = "LCITechDeg"
        Me.LCITechDeg.Size = New System.Drawing.Size(160, 45)
        Me.LCITechDeg.Text = "Technological Losses [dB]"
        Me.LCITechDeg.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITechDeg.TextSize = New System.Drawing.Size(122, 13)
        '
        'LCIFrequency
        '
        Me.LCIFrequency.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIFrequency.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIFrequency.Control = Me.Frequency
        Me.LCIFrequency.CustomizationFormText = "G/T [dB/K]"
        Me.LCIFrequency.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCIFrequency.Location = New System.Drawing.Point(322, 0)
        Me.LCIFrequency.Name = "LCIFrequency"
        Me.LCIFrequency.Size = New System.Drawing.Size(162, 45)
        Me.LCIFrequency.Text = "Center Frequency [GHz]"
        Me.LCIFrequency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIFrequency.TextSize = New System.Drawing.Size(122, 13)
        '
        'LCIOpenArea
        '
        Me.LCIOpenArea.Control = Me.OpenArea
        Me.LCIOpenArea.Location = New System.Drawing.Point(462, 68)
        Me.LCIOpenArea.MaxSize = New System.Drawing.Size(28, 20)
        Me.LCIOpenArea.MinSize = New System.Drawing.Size(28, 20)
        Me.LCIOpenArea.Name = "LCIOpenArea"
        Me.LCIOpenArea.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 3, 0, 0)
        Me.LCIOpenArea.Size = New System.Drawing.Size(28, 22)
        Me.LCIOpenArea.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIOpenArea.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIOpenArea.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.RS2017
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 68)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 0, 0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(462, 22)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'PSFreqSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 90)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.None
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "PSFreqSubForm"
        Me.Text = "PassiveSensorFreqSubForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Bandwidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TechDeg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGHwPars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBandwidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITechDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIOpenArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCGMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Bandwidth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TechDeg As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Frequency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGHwPars As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIBandwidth As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITechDeg As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIFrequency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ReportGenerator1 As DevExpress.XtraReports.ReportGeneration.ReportGenerator
    Friend WithEvents OpenArea As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIOpenArea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RS2017 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
