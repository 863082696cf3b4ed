<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PlotRangeVertical
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.X1 = New DevExpress.XtraEditors.TextEdit()
        Me.X2 = New DevExpress.XtraEditors.TextEdit()
        Me.AutoRangeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Y2 = New DevExpress.XtraEditors.TextEdit()
        Me.Y1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIX1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIX2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY2 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.X1)
        Me.LayoutControl1.Controls.Add(Me.X2)
        Me.LayoutControl1.Controls.Add(Me.AutoRangeBtn)
        Me.LayoutControl1.Controls.Add(Me.Y2)
        Me.LayoutControl1.Controls.Add(Me.Y1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(80, 160)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'X1
        '
        Me.X1.Location = New System.Drawing.Point(5, 19)
        Me.X1.MaximumSize = New System.Drawing.Size(70, 20)
        Me.X1.MinimumSize = New System.Drawing.Size(70, 20)
        Me.X1.Name = "X1"
        Me.X1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.X1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X1.Properties.Appearance.Options.UseBackColor = True
        Me.X1.Properties.Appearance.Options.UseBorderColor = True
        Me.X1.Properties.Appearance.Options.UseTextOptions = True
        Me.X1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.X1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X1.Size = New System.Drawing.Size(70, 20)
        Me.X1.StyleController = Me.LayoutControl1
        Me.X1.TabIndex = 15
        '
        'X2
        '
        Me.X2.Location = New System.Drawing.Point(5, 41)
        Me.X2.MaximumSize = New System.Drawing.Size(70, 20)
        Me.X2.MinimumSize = New System.Drawing.Size(70, 20)
        Me.X2.Name = "X2"
        Me.X2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.X2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X2.Properties.Appearance.Options.UseBackColor = True
        Me.X2.Properties.Appearance.Options.UseBorderColor = True
        Me.X2.Properties.Appearance.Options.UseTextOptions = True
        Me.X2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.X2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X2.Size = New System.Drawing.Size(70, 20)
        Me.X2.StyleController = Me.LayoutControl1
        Me.X2.TabIndex = 15
        '
        'AutoRangeBtn
        '
        Me.AutoRangeBtn.AllowFocus = False
        Me.AutoRangeBtn.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.AutoRangeBtn.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.AutoRangeBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoRangeBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.AutoRangeBtn.Appearance.Options.UseBackColor = True
        Me.AutoRangeBtn.Appearance.Options.UseBorderColor = True
        Me.AutoRangeBtn.Appearance.Options.UseFont = True
        Me.AutoRangeBtn.Appearance.Options.UseForeColor = True
        Me.AutoRangeBtn.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.AutoRangeBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AutoRangeBtn.AppearanceHovered.Options.UseBackColor = True
        Me.AutoRangeBtn.AppearanceHovered.Options.UseForeColor = True
        Me.AutoRangeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoRangeBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AutoRangeBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.AutoRangeBtn.Location = New System.Drawing.Point(5, 125)
        Me.AutoRangeBtn.MaximumSize = New System.Drawing.Size(70, 30)
        Me.AutoRangeBtn.MinimumSize = New System.Drawing.Size(70, 30)
        Me.AutoRangeBtn.Name = "AutoRangeBtn"
        Me.AutoRangeBtn.Size = New System.Drawing.Size(70, 30)
        Me.AutoRangeBtn.StyleController = Me.LayoutControl1
        Me.AutoRangeBtn.TabIndex = 53
        Me.AutoRangeBtn.Text = "AUTO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RANGE"
        '
        'Y2
        '
        Me.Y2.Location = New System.Drawing.Point(5, 101)
        Me.Y2.MaximumSize = New System.Drawing.Size(70, 20)
        Me.Y2.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Y2.Name = "Y2"
        Me.Y2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Y2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y2.Properties.Appearance.Options.UseBackColor = True
        Me.Y2.Properties.Appearance.Options.UseBorderColor = True
        Me.Y2.Properties.Appearance.Options.UseTextOptions = True
        Me.Y2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Y2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y2.Size = New System.Drawing.Size(70, 20)
        Me.Y2.StyleController = Me.LayoutControl1
        Me.Y2.TabIndex = 15
        '
        'Y1
        '
        Me.Y1.Location = New System.Drawing.Point(5, 79)
        Me.Y1.MaximumSize = New System.Drawing.Size(70, 20)
        Me.Y1.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Y1.Name = "Y1"
        Me.Y1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Y1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y1.Properties.Appearance.Options.UseBackColor = True
        Me.Y1.Properties.Appearance.Options.UseBorderColor = True
        Me.Y1.Properties.Appearance.Options.UseTextOptions = True
        Me.Y1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Y1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y1.Size = New System.Drawing.Size(70, 20)
        Me.Y1.StyleController = Me.LayoutControl1
        Me.Y1.TabIndex = 15
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup3})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(80, 160)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIX1, Me.LCIX2, Me.LayoutControlItem17, Me.LCIY1, Me.LCIY2})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(80, 160)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LCIX1
        '
        Me.LCIX1.Control = Me.X1
        Me.LCIX1.CustomizationFormText = "LayoutControlItem3"
        Me.LCIX1.Location = New System.Drawing.Point(0, 0)
        Me.LCIX1.Name = "LCIX1"
        Me.LCIX1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIX1.Size = New System.Drawing.Size(74, 37)
        Me.LCIX1.Text = "X RANGE"
        Me.LCIX1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIX1.TextSize = New System.Drawing.Size(42, 12)
        '
        'LCIX2
        '
        Me.LCIX2.Control = Me.X2
        Me.LCIX2.CustomizationFormText = "LayoutControlItem3"
        Me.LCIX2.Location = New System.Drawing.Point(0, 37)
        Me.LCIX2.Name = "LCIX2"
        Me.LCIX2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 2)
        Me.LCIX2.Size = New System.Drawing.Size(74, 23)
        Me.LCIX2.Text = "X"
        Me.LCIX2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIX2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIX2.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.AutoRangeBtn
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem17.Size = New System.Drawing.Size(74, 34)
        Me.LayoutControlItem17.Text = " "
        Me.LayoutControlItem17.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LCIY1
        '
        Me.LCIY1.Control = Me.Y1
        Me.LCIY1.CustomizationFormText = "LayoutControlItem3"
        Me.LCIY1.Location = New System.Drawing.Point(0, 60)
        Me.LCIY1.Name = "LCIY1"
        Me.LCIY1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIY1.Size = New System.Drawing.Size(74, 37)
        Me.LCIY1.Text = "Y RANGE"
        Me.LCIY1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIY1.TextSize = New System.Drawing.Size(42, 12)
        '
        'LCIY2
        '
        Me.LCIY2.Control = Me.Y2
        Me.LCIY2.CustomizationFormText = "LayoutControlItem3"
        Me.LCIY2.Location = New System.Drawing.Point(0, 97)
        Me.LCIY2.Name = "LCIY2"
        Me.LCIY2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 2)
        Me.LCIY2.Size = New System.Drawing.Size(74, 23)
        Me.LCIY2.Text = "X"
        Me.LCIY2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIY2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIY2.TextVisible = False
        '
        'PlotRangeVertical
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(80, 160)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "PlotRangeVertical"
        Me.Text = "PlotRangeVertical"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents X1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents X2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AutoRangeBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Y2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Y1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIX1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIX2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIY1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIY2 As DevExpress.XtraLayout.LayoutControlItem
End Class
