<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GSODynSubFormVertt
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
        Me.ID = New DevExpress.XtraEditors.TextEdit()
        Me.GSOLongitude = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGDynamics = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCILongitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GSOLongitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ID)
        Me.LayoutControl1.Controls.Add(Me.GSOLongitude)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(480, 141, 650, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(280, 420)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ID
        '
        Me.ID.Location = New System.Drawing.Point(70, 67)
        Me.ID.MaximumSize = New System.Drawing.Size(140, 0)
        Me.ID.MinimumSize = New System.Drawing.Size(140, 0)
        Me.ID.Name = "ID"
        Me.ID.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ID.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ID.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ID.Properties.Appearance.Options.UseBackColor = True
        Me.ID.Properties.Appearance.Options.UseBorderColor = True
        Me.ID.Properties.Appearance.Options.UseForeColor = True
        Me.ID.Properties.Appearance.Options.UseTextOptions = True
        Me.ID.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ID.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ID.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ID.Size = New System.Drawing.Size(140, 20)
        Me.ID.StyleController = Me.LayoutControl1
        Me.ID.TabIndex = 18
        '
        'GSOLongitude
        '
        Me.GSOLongitude.Location = New System.Drawing.Point(70, 122)
        Me.GSOLongitude.MaximumSize = New System.Drawing.Size(140, 0)
        Me.GSOLongitude.MinimumSize = New System.Drawing.Size(140, 0)
        Me.GSOLongitude.Name = "GSOLongitude"
        Me.GSOLongitude.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.GSOLongitude.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.GSOLongitude.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GSOLongitude.Properties.Appearance.Options.UseBackColor = True
        Me.GSOLongitude.Properties.Appearance.Options.UseBorderColor = True
        Me.GSOLongitude.Properties.Appearance.Options.UseForeColor = True
        Me.GSOLongitude.Properties.Appearance.Options.UseTextOptions = True
        Me.GSOLongitude.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GSOLongitude.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GSOLongitude.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.GSOLongitude.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GSOLongitude.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.GSOLongitude.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GSOLongitude.Size = New System.Drawing.Size(140, 20)
        Me.GSOLongitude.StyleController = Me.LayoutControl1
        Me.GSOLongitude.TabIndex = 21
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
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem3, Me.LCGDynamics})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(280, 420)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGDynamics
        '
        Me.LCGDynamics.CustomizationFormText = "Satellite Dynamics"
        Me.LCGDynamics.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIID, Me.EmptySpaceItem2, Me.EmptySpaceItem5, Me.LCILongitude, Me.EmptySpaceItem4, Me.EmptySpaceItem1, Me.EmptySpaceItem6})
        Me.LCGDynamics.Location = New System.Drawing.Point(0, 0)
        Me.LCGDynamics.Name = "LCGDynamics"
        Me.LCGDynamics.Size = New System.Drawing.Size(280, 190)
        Me.LCGDynamics.Text = "GSO Satellite Dynamics"
        '
        'LCIID
        '
        Me.LCIID.Control = Me.ID
        Me.LCIID.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIID.CustomizationFormText = "Earth Station ID"
        Me.LCIID.Location = New System.Drawing.Point(65, 30)
        Me.LCIID.Name = "LCIID"
        Me.LCIID.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIID.Size = New System.Drawing.Size(144, 39)
        Me.LCIID.Text = "Satellite ID"
        Me.LCIID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIID.TextSize = New System.Drawing.Size(52, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(65, 124)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(110, 30)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(144, 43)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(65, 0)
        Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(144, 30)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(144, 30)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(144, 30)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCILongitude
        '
        Me.LCILongitude.Control = Me.GSOLongitude
        Me.LCILongitude.CustomizationFormText = "Altitude"
        Me.LCILongitude.Location = New System.Drawing.Point(65, 85)
        Me.LCILongitude.Name = "LCILongitude"
        Me.LCILongitude.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILongitude.Size = New System.Drawing.Size(144, 39)
        Me.LCILongitude.Text = "Longitude [deg]"
        Me.LCILongitude.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCILongitude.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILongitude.TextSize = New System.Drawing.Size(76, 13)
        Me.LCILongitude.TextToControlDistance = 2
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(65, 167)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(65, 167)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(65, 167)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(209, 0)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(65, 167)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(65, 167)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(65, 167)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 190)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(0, 230)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(110, 230)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(280, 230)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(65, 69)
        Me.EmptySpaceItem6.MaxSize = New System.Drawing.Size(144, 16)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(144, 16)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(144, 16)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'GSODynSubFormVertt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 420)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "GSODynSubFormVertt"
        Me.Text = "GSODynSubFormVertt"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GSOLongitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGDynamics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILongitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GSOLongitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGDynamics As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCILongitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
End Class
