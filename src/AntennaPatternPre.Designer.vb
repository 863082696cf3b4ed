<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AntennaPatternPre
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AntennaPatternPre))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CloseAntennaPatternPre = New DevExpress.XtraEditors.SimpleButton()
        Me.AntennaChart = New DevExpress.XtraCharts.ChartControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.AntennaChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.CloseAntennaPatternPre)
        Me.LayoutControl1.Controls.Add(Me.AntennaChart)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(582, 429)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CloseAntennaPatternPre
        '
        Me.CloseAntennaPatternPre.AllowFocus = False
        Me.CloseAntennaPatternPre.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CloseAntennaPatternPre.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CloseAntennaPatternPre.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CloseAntennaPatternPre.Appearance.ForeColor = System.Drawing.Color.White
        Me.CloseAntennaPatternPre.Appearance.Options.UseBackColor = True
        Me.CloseAntennaPatternPre.Appearance.Options.UseBorderColor = True
        Me.CloseAntennaPatternPre.Appearance.Options.UseFont = True
        Me.CloseAntennaPatternPre.Appearance.Options.UseForeColor = True
        Me.CloseAntennaPatternPre.AppearanceDisabled.BorderColor = System.Drawing.Color.Transparent
        Me.CloseAntennaPatternPre.AppearanceDisabled.Options.UseBorderColor = True
        Me.CloseAntennaPatternPre.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.CloseAntennaPatternPre.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.CloseAntennaPatternPre.AppearanceHovered.Options.UseBackColor = True
        Me.CloseAntennaPatternPre.AppearanceHovered.Options.UseBorderColor = True
        Me.CloseAntennaPatternPre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseAntennaPatternPre.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CloseAntennaPatternPre.ImageOptions.Image = CType(resources.GetObject("CloseAntennaPatternPre.ImageOptions.Image"), System.Drawing.Image)
        Me.CloseAntennaPatternPre.Location = New System.Drawing.Point(4, 403)
        Me.CloseAntennaPatternPre.Name = "CloseAntennaPatternPre"
        Me.CloseAntennaPatternPre.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.CloseAntennaPatternPre.Size = New System.Drawing.Size(574, 22)
        Me.CloseAntennaPatternPre.TabIndex = 5
        Me.CloseAntennaPatternPre.Text = "CLOSE"
        '
        'AntennaChart
        '
        Me.AntennaChart.Legend.Name = "Default Legend"
        Me.AntennaChart.Location = New System.Drawing.Point(4, 4)
        Me.AntennaChart.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.AntennaChart.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AntennaChart.Name = "AntennaChart"
        Me.AntennaChart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.AntennaChart.Size = New System.Drawing.Size(574, 395)
        Me.AntennaChart.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.SystemColors.Window
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(582, 429)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.AntennaChart
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(578, 399)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CloseAntennaPatternPre
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 399)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(578, 26)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'AntennaPatternPre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(582, 429)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "AntennaPatternPre"
        Me.Text = "Antennae Patterns Preview"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.AntennaChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents AntennaChart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CloseAntennaPatternPre As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
End Class
