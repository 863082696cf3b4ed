<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen1
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.labelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.labelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.PictureLOGO = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureLogoALRILIX = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureLogoLorbevo = New DevExpress.XtraEditors.PictureEdit()
        Me.marqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILogoALRILIX = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureLOGO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureLogoALRILIX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureLogoLorbevo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILogoALRILIX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'labelControl1
        '
        Me.labelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.labelControl1.Location = New System.Drawing.Point(23, 286)
        Me.labelControl1.Name = "labelControl1"
        Me.labelControl1.Size = New System.Drawing.Size(3, 13)
        Me.labelControl1.TabIndex = 11
        Me.labelControl1.Text = " "
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PictureLOGO)
        Me.LayoutControl1.Controls.Add(Me.PictureLogoALRILIX)
        Me.LayoutControl1.Controls.Add(Me.PictureLogoLorbevo)
        Me.LayoutControl1.Controls.Add(Me.labelControl2)
        Me.LayoutControl1.Controls.Add(Me.marqueeProgressBarControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.LayoutControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LayoutControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(450, 320)
        Me.LayoutControl1.TabIndex = 12
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'labelControl2
        '
        Me.labelControl2.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.labelControl2.Appearance.Options.UseForeColor = True
        Me.labelControl2.Location = New System.Drawing.Point(6, 186)
        Me.labelControl2.Name = "labelControl2"
        Me.labelControl2.Size = New System.Drawing.Size(127, 13)
        Me.labelControl2.StyleController = Me.LayoutControl1
        Me.labelControl2.TabIndex = 17
        Me.labelControl2.Text = "Starting RFIATnet v0.7 ..."
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem3, Me.LayoutControlItem5, Me.LayoutControlItem4, Me.LCILogoALRILIX, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(450, 320)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.labelControl2
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 180)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(448, 23)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(145, 228)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 87)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(195, 87)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(213, 90)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'PictureLOGO
        '
        Me.PictureLOGO.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureLOGO.EditValue = My.Resources.Resources.RFIAT_Logo
        Me.PictureLOGO.Location = New System.Drawing.Point(21, 31)
        Me.PictureLOGO.MaximumSize = New System.Drawing.Size(408, 120)
        Me.PictureLOGO.MinimumSize = New System.Drawing.Size(408, 120)
        Me.PictureLOGO.Name = "PictureLOGO"
        Me.PictureLOGO.Properties.AllowFocused = False
        Me.PictureLOGO.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureLOGO.Properties.Appearance.Options.UseBackColor = True
        Me.PictureLOGO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureLOGO.Properties.ShowMenu = False
        Me.PictureLOGO.Size = New System.Drawing.Size(408, 120)
        Me.PictureLOGO.StyleController = Me.LayoutControl1
        Me.PictureLOGO.TabIndex = 20
        '
        'PictureLogoALRILIX
        '
        Me.PictureLogoALRILIX.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureLogoALRILIX.EditValue = My.Resources.Resources.ALRILIX_Logo
        Me.PictureLogoALRILIX.Location = New System.Drawing.Point(364, 272)
        Me.PictureLogoALRILIX.MaximumSize = New System.Drawing.Size(80, 32)
        Me.PictureLogoALRILIX.MinimumSize = New System.Drawing.Size(80, 32)
        Me.PictureLogoALRILIX.Name = "PictureLogoALRILIX"
        Me.PictureLogoALRILIX.Properties.AllowFocused = False
        Me.PictureLogoALRILIX.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureLogoALRILIX.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.PictureLogoALRILIX.Properties.Appearance.Options.UseBackColor = True
        Me.PictureLogoALRILIX.Properties.Appearance.Options.UseForeColor = True
        Me.PictureLogoALRILIX.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureLogoALRILIX.Properties.ShowMenu = False
        Me.PictureLogoALRILIX.Size = New System.Drawing.Size(80, 32)
        Me.PictureLogoALRILIX.StyleController = Me.LayoutControl1
        Me.PictureLogoALRILIX.TabIndex = 19
        '
        'PictureLogoLorbevo
        '
        Me.PictureLogoLorbevo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureLogoLorbevo.EditValue = My.Resources.Resources.LorbevoLogo_135x50
        Me.PictureLogoLorbevo.Location = New System.Drawing.Point(6, 264)
        Me.PictureLogoLorbevo.MaximumSize = New System.Drawing.Size(135, 50)
        Me.PictureLogoLorbevo.MinimumSize = New System.Drawing.Size(135, 50)
        Me.PictureLogoLorbevo.Name = "PictureLogoLorbevo"
        Me.PictureLogoLorbevo.Properties.AllowFocused = False
        Me.PictureLogoLorbevo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureLogoLorbevo.Properties.Appearance.Options.UseBackColor = True
        Me.PictureLogoLorbevo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureLogoLorbevo.Properties.ShowMenu = False
        Me.PictureLogoLorbevo.Size = New System.Drawing.Size(135, 50)
        Me.PictureLogoLorbevo.StyleController = Me.LayoutControl1
        Me.PictureLogoLorbevo.TabIndex = 18
        '
        'marqueeProgressBarControl1
        '
        Me.marqueeProgressBarControl1.EditValue = 0
        Me.marqueeProgressBarControl1.Location = New System.Drawing.Point(6, 209)
        Me.marqueeProgressBarControl1.MaximumSize = New System.Drawing.Size(0, 6)
        Me.marqueeProgressBarControl1.MinimumSize = New System.Drawing.Size(0, 6)
        Me.marqueeProgressBarControl1.Name = "marqueeProgressBarControl1"
        Me.marqueeProgressBarControl1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.marqueeProgressBarControl1.Properties.Appearance.BorderColor = System.Drawing.Color.Black
        Me.marqueeProgressBarControl1.Properties.EndColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.marqueeProgressBarControl1.Properties.StartColor = System.Drawing.Color.SlateGray
        Me.marqueeProgressBarControl1.Size = New System.Drawing.Size(438, 6)
        Me.marqueeProgressBarControl1.StyleController = Me.LayoutControl1
        Me.marqueeProgressBarControl1.TabIndex = 16
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PictureLOGO
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(20, 20, 30, 30)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(448, 180)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PictureLogoLorbevo
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 228)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 35, 5)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(145, 90)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.marqueeProgressBarControl1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 203)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(448, 25)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LCILogoALRILIX
        '
        Me.LCILogoALRILIX.Control = Me.PictureLogoALRILIX
        Me.LCILogoALRILIX.Location = New System.Drawing.Point(358, 228)
        Me.LCILogoALRILIX.MaxSize = New System.Drawing.Size(90, 87)
        Me.LCILogoALRILIX.MinSize = New System.Drawing.Size(90, 87)
        Me.LCILogoALRILIX.Name = "LCILogoALRILIX"
        Me.LCILogoALRILIX.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 43, 5)
        Me.LCILogoALRILIX.Size = New System.Drawing.Size(90, 90)
        Me.LCILogoALRILIX.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILogoALRILIX.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILogoALRILIX.TextVisible = False
        '
        'SplashScreen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 320)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.labelControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Name = "SplashScreen1"
        Me.Text = "Form1"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        Me.LayoutControl1.PerformLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureLOGO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureLogoALRILIX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureLogoLorbevo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILogoALRILIX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents labelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Private WithEvents PictureLOGO As DevExpress.XtraEditors.PictureEdit
    Private WithEvents PictureLogoALRILIX As DevExpress.XtraEditors.PictureEdit
    Private WithEvents PictureLogoLorbevo As DevExpress.XtraEditors.PictureEdit
    Private WithEvents labelControl2 As DevExpress.XtraEditors.LabelControl
    Private WithEvents marqueeProgressBarControl1 As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILogoALRILIX As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
