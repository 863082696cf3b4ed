<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VictimParsMainForm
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
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.PC4 = New DevExpress.XtraEditors.PanelControl()
        Me.PC3 = New DevExpress.XtraEditors.PanelControl()
        Me.PC2 = New DevExpress.XtraEditors.PanelControl()
        Me.PC1 = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutControlGroupMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIPC1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPC2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPC3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPC4 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.PC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPC4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.PC4)
        Me.LayoutControl.Controls.Add(Me.PC3)
        Me.LayoutControl.Controls.Add(Me.PC2)
        Me.LayoutControl.Controls.Add(Me.PC1)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(633, 82, 450, 400))
        Me.LayoutControl.Root = Me.LayoutControlGroupMain
        Me.LayoutControl.Size = New System.Drawing.Size(490, 534)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
        '
        'PC4
        '
        Me.PC4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC4.Location = New System.Drawing.Point(0, 407)
        Me.PC4.Margin = New System.Windows.Forms.Padding(0)
        Me.PC4.MaximumSize = New System.Drawing.Size(490, 127)
        Me.PC4.MinimumSize = New System.Drawing.Size(490, 127)
        Me.PC4.Name = "PC4"
        Me.PC4.Size = New System.Drawing.Size(490, 127)
        Me.PC4.TabIndex = 7
        '
        'PC3
        '
        Me.PC3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC3.Location = New System.Drawing.Point(0, 280)
        Me.PC3.Margin = New System.Windows.Forms.Padding(0)
        Me.PC3.MaximumSize = New System.Drawing.Size(490, 127)
        Me.PC3.MinimumSize = New System.Drawing.Size(490, 127)
        Me.PC3.Name = "PC3"
        Me.PC3.Size = New System.Drawing.Size(490, 127)
        Me.PC3.TabIndex = 6
        '
        'PC2
        '
        Me.PC2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC2.Location = New System.Drawing.Point(0, 190)
        Me.PC2.Margin = New System.Windows.Forms.Padding(0)
        Me.PC2.MaximumSize = New System.Drawing.Size(490, 90)
        Me.PC2.MinimumSize = New System.Drawing.Size(490, 90)
        Me.PC2.Name = "PC2"
        Me.PC2.Size = New System.Drawing.Size(490, 90)
        Me.PC2.TabIndex = 5
        '
        'PC1
        '
        Me.PC1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PC1.Location = New System.Drawing.Point(0, 0)
        Me.PC1.Margin = New System.Windows.Forms.Padding(0)
        Me.PC1.MaximumSize = New System.Drawing.Size(490, 190)
        Me.PC1.MinimumSize = New System.Drawing.Size(490, 190)
        Me.PC1.Name = "PC1"
        Me.PC1.Size = New System.Drawing.Size(490, 190)
        Me.PC1.TabIndex = 4
        '
        'LayoutControlGroupMain
        '
        Me.LayoutControlGroupMain.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroupMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True
        Me.LayoutControlGroupMain.GroupBordersVisible = False
        Me.LayoutControlGroupMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIPC1, Me.LCIPC2, Me.LCIPC3, Me.LCIPC4})
        Me.LayoutControlGroupMain.Name = "LayoutControlGroupMain"
        Me.LayoutControlGroupMain.Size = New System.Drawing.Size(490, 534)
        Me.LayoutControlGroupMain.TextVisible = False
        '
        'LCIPC1
        '
        Me.LCIPC1.Control = Me.PC1
        Me.LCIPC1.Location = New System.Drawing.Point(0, 0)
        Me.LCIPC1.MaxSize = New System.Drawing.Size(0, 190)
        Me.LCIPC1.MinSize = New System.Drawing.Size(11, 190)
        Me.LCIPC1.Name = "LCIPC1"
        Me.LCIPC1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCIPC1.Size = New System.Drawing.Size(490, 190)
        Me.LCIPC1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPC1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPC1.TextVisible = False
        '
        'LCIPC2
        '
        Me.LCIPC2.Control = Me.PC2
        Me.LCIPC2.Location = New System.Drawing.Point(0, 190)
        Me.LCIPC2.MaxSize = New System.Drawing.Size(0, 90)
        Me.LCIPC2.MinSize = New System.Drawing.Size(11, 90)
        Me.LCIPC2.Name = "LCIPC2"
        Me.LCIPC2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCIPC2.Size = New System.Drawing.Size(490, 90)
        Me.LCIPC2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPC2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPC2.TextVisible = False
        '
        'LCIPC3
        '
        Me.LCIPC3.Control = Me.PC3
        Me.LCIPC3.Location = New System.Drawing.Point(0, 280)
        Me.LCIPC3.MaxSize = New System.Drawing.Size(0, 127)
        Me.LCIPC3.MinSize = New System.Drawing.Size(11, 127)
        Me.LCIPC3.Name = "LCIPC3"
        Me.LCIPC3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCIPC3.Size = New System.Drawing.Size(490, 127)
        Me.LCIPC3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPC3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPC3.TextVisible = False
        '
        'LCIPC4
        '
        Me.LCIPC4.Control = Me.PC4
        Me.LCIPC4.Location = New System.Drawing.Point(0, 407)
        Me.LCIPC4.MaxSize = New System.Drawing.Size(0, 127)
        Me.LCIPC4.MinSize = New System.Drawing.Size(11, 127)
        Me.LCIPC4.Name = "LCIPC4"
        Me.LCIPC4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCIPC4.Size = New System.Drawing.Size(490, 127)
        Me.LCIPC4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPC4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPC4.TextVisible = False
        '
        'VictimParsMainForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 534)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "VictimParsMainForm"
        Me.Text = "VictimTransmitterMainForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.PC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPC4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroupMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PC4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PC3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PC2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PC1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCIPC1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPC2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPC3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPC4 As DevExpress.XtraLayout.LayoutControlItem
End Class
