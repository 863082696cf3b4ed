<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ButterworthFilterForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ButterworthFilterForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.AcceptData = New DevExpress.XtraEditors.SimpleButton()
        Me.Frequency = New DevExpress.XtraEditors.TextEdit()
        Me.Order = New DevExpress.XtraEditors.TextEdit()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIOrder = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFrequency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.AcceptData)
        Me.LayoutControl1.Controls.Add(Me.Frequency)
        Me.LayoutControl1.Controls.Add(Me.Order)
        Me.LayoutControl1.Controls.Add(Me.CancelButton)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(218, 94)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'AcceptData
        '
        Me.AcceptData.AllowFocus = False
        Me.AcceptData.Appearance.BackColor = System.Drawing.Color.ForestGreen
        Me.AcceptData.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.AcceptData.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptData.Appearance.ForeColor = System.Drawing.Color.White
        Me.AcceptData.Appearance.Options.UseBackColor = True
        Me.AcceptData.Appearance.Options.UseBorderColor = True
        Me.AcceptData.Appearance.Options.UseFont = True
        Me.AcceptData.Appearance.Options.UseForeColor = True
        Me.AcceptData.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.AcceptData.AppearanceDisabled.Options.UseBackColor = True
        Me.AcceptData.AppearanceHovered.BackColor = System.Drawing.Color.DarkGreen
        Me.AcceptData.AppearanceHovered.Options.UseBackColor = True
        Me.AcceptData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AcceptData.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.AcceptData.ImageOptions.Image = CType(resources.GetObject("AcceptData.ImageOptions.Image"), System.Drawing.Image)
        Me.AcceptData.Location = New System.Drawing.Point(2, 54)
        Me.AcceptData.Name = "AcceptData"
        Me.AcceptData.Size = New System.Drawing.Size(105, 38)
        Me.AcceptData.StyleController = Me.LayoutControl1
        Me.AcceptData.TabIndex = 21
        Me.AcceptData.Text = "ACCEPT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DATA"
        '
        'Frequency
        '
        Me.Frequency.Location = New System.Drawing.Point(111, 17)
        Me.Frequency.MaximumSize = New System.Drawing.Size(105, 0)
        Me.Frequency.MinimumSize = New System.Drawing.Size(105, 0)
        Me.Frequency.Name = "Frequency"
        Me.Frequency.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Frequency.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Frequency.Properties.Appearance.Options.UseBackColor = True
        Me.Frequency.Properties.Appearance.Options.UseBorderColor = True
        Me.Frequency.Properties.Appearance.Options.UseTextOptions = True
        Me.Frequency.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Frequency.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Frequency.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.Frequency.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Frequency.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Frequency.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.Frequency.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Frequency.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.Frequency.Size = New System.Drawing.Size(105, 20)
        Me.Frequency.StyleController = Me.LayoutControl1
        Me.Frequency.TabIndex = 6
        '
        'Order
        '
        Me.Order.Location = New System.Drawing.Point(2, 17)
        Me.Order.MaximumSize = New System.Drawing.Size(105, 0)
        Me.Order.MinimumSize = New System.Drawing.Size(105, 0)
        Me.Order.Name = "Order"
        Me.Order.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Order.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Order.Properties.Appearance.Options.UseBackColor = True
        Me.Order.Properties.Appearance.Options.UseBorderColor = True
        Me.Order.Properties.Appearance.Options.UseTextOptions = True
        Me.Order.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Order.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Order.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.DimGray
        Me.Order.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Order.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Order.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.Order.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Order.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.Order.Size = New System.Drawing.Size(105, 20)
        Me.Order.StyleController = Me.LayoutControl1
        Me.Order.TabIndex = 6
        '
        'CancelButton
        '
        Me.CancelButton.AllowFocus = False
        Me.CancelButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CancelButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CancelButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CancelButton.Appearance.Options.UseBackColor = True
        Me.CancelButton.Appearance.Options.UseBorderColor = True
        Me.CancelButton.Appearance.Options.UseFont = True
        Me.CancelButton.Appearance.Options.UseForeColor = True
        Me.CancelButton.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.CancelButton.AppearanceHovered.Options.UseBackColor = True
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.CancelButton.ImageOptions.Image = CType(resources.GetObject("CancelButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(111, 54)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(105, 38)
        Me.CancelButton.StyleController = Me.LayoutControl1
        Me.CancelButton.TabIndex = 21
        Me.CancelButton.Text = "CANCEL"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LCIOrder, Me.LCIFrequency, Me.LayoutControlItem1, Me.EmptySpaceItem2})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(218, 94)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.AcceptData
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(109, 42)
        Me.LayoutControlItem7.Text = "LayoutControlItem6"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LCIOrder
        '
        Me.LCIOrder.Control = Me.Order
        Me.LCIOrder.CustomizationFormText = "Symbol Rate [ks/s]"
        Me.LCIOrder.Location = New System.Drawing.Point(0, 0)
        Me.LCIOrder.Name = "LCIOrder"
        Me.LCIOrder.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIOrder.Size = New System.Drawing.Size(109, 39)
        Me.LCIOrder.Text = "Filter Order"
        Me.LCIOrder.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIOrder.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIOrder.TextSize = New System.Drawing.Size(55, 13)
        Me.LCIOrder.TextToControlDistance = 2
        '
        'LCIFrequency
        '
        Me.LCIFrequency.Control = Me.Frequency
        Me.LCIFrequency.CustomizationFormText = "Symbol Rate [ks/s]"
        Me.LCIFrequency.Location = New System.Drawing.Point(109, 0)
        Me.LCIFrequency.Name = "LCIFrequency"
        Me.LCIFrequency.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIFrequency.Size = New System.Drawing.Size(109, 39)
        Me.LCIFrequency.Text = "Relative Frequency"
        Me.LCIFrequency.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIFrequency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIFrequency.TextSize = New System.Drawing.Size(93, 13)
        Me.LCIFrequency.TextToControlDistance = 2
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.CancelButton
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(109, 52)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(109, 42)
        Me.LayoutControlItem1.Text = "LayoutControlItem6"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 39)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(218, 13)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'ButterworthFilterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(218, 94)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ButterworthFilterForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Butterworth Filter"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Frequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents AcceptData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Frequency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Order As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIOrder As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIFrequency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
