<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WarningTimeFrameForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.OKButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LoadDateAndTime = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITimeFrame = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIGetDateTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextLabel = New DevExpress.XtraEditors.LabelControl()
        Me.MemoEdit2 = New DevExpress.XtraEditors.MemoEdit()
        Me.EpochTime = New DevExpress.XtraEditors.TextEdit()
        Me.EpochDate = New DevExpress.XtraEditors.DateEdit()
        Me.TimeStep = New DevExpress.XtraEditors.TextEdit()
        Me.SimDuration = New DevExpress.XtraEditors.TextEdit()
        Me.LCIMemo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIStep = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDuration = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITimeFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGetDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimDuration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit2)
        Me.LayoutControl1.Controls.Add(Me.OKButton)
        Me.LayoutControl1.Controls.Add(Me.EpochTime)
        Me.LayoutControl1.Controls.Add(Me.EpochDate)
        Me.LayoutControl1.Controls.Add(Me.TimeStep)
        Me.LayoutControl1.Controls.Add(Me.LoadDateAndTime)
        Me.LayoutControl1.Controls.Add(Me.SimDuration)
        Me.LayoutControl1.Controls.Add(Me.CancelButton)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(954, 412)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(117, 37)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(938, 37)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(938, 37)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "SIMULATION TIME FRAME DEFINITION"
        '
        'OKButton
        '
        Me.OKButton.AllowFocus = False
        Me.OKButton.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.OKButton.Appearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.OKButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.OKButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.OKButton.Appearance.Options.UseBackColor = True
        Me.OKButton.Appearance.Options.UseBorderColor = True
        Me.OKButton.Appearance.Options.UseFont = True
        Me.OKButton.Appearance.Options.UseForeColor = True
        Me.OKButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OKButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OKButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.OKButton.AppearanceHovered.Options.UseBackColor = True
        Me.OKButton.AppearanceHovered.Options.UseBorderColor = True
        Me.OKButton.AppearanceHovered.Options.UseForeColor = True
        Me.OKButton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.OKButton.AppearancePressed.Options.UseBorderColor = True
        Me.OKButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OKButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.OKButton.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.OKButton.Location = New System.Drawing.Point(511, 263)
        Me.OKButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OKButton.MaximumSize = New System.Drawing.Size(23, 49)
        Me.OKButton.MinimumSize = New System.Drawing.Size(236, 111)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(236, 111)
        Me.OKButton.StyleController = Me.LayoutControl1
        Me.OKButton.TabIndex = 40
        Me.OKButton.Text = "OK"
        Me.OKButton.ToolTip = "Open Satellite DB management window"
        '
        'LoadDateAndTime
        '
        Me.LoadDateAndTime.AllowFocus = False
        Me.LoadDateAndTime.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LoadDateAndTime.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.LoadDateAndTime.Appearance.Font = New System.Drawing.Font("Tahoma", 6.25!, System.Drawing.FontStyle.Bold)
        Me.LoadDateAndTime.Appearance.ForeColor = System.Drawing.Color.White
        Me.LoadDateAndTime.Appearance.Options.UseBackColor = True
        Me.LoadDateAndTime.Appearance.Options.UseBorderColor = True
        Me.LoadDateAndTime.Appearance.Options.UseFont = True
        Me.LoadDateAndTime.Appearance.Options.UseForeColor = True
        Me.LoadDateAndTime.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.LoadDateAndTime.AppearanceHovered.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LoadDateAndTime.AppearanceHovered.Options.UseBackColor = True
        Me.LoadDateAndTime.AppearanceHovered.Options.UseForeColor = True
        Me.LoadDateAndTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadDateAndTime.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LoadDateAndTime.ImageOptions.Location = CType(7, DevExpress.XtraEditors.ImageLocation)
        Me.LoadDateAndTime.Location = New System.Drawing.Point(13, 359)
        Me.LoadDateAndTime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LoadDateAndTime.Name = "LoadDateAndTime"
        Me.LoadDateAndTime.Size = New System.Drawing.Size(491, 19)
        Me.LoadDateAndTime.StyleController = Me.LayoutControl1
        Me.LoadDateAndTime.TabIndex = 41
        Me.LoadDateAndTime.Text = "Get From First Victim File"
        '
        'CancelButton
        '
        Me.CancelButton.AllowFocus = False
        Me.CancelButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CancelButton.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.CancelButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.CancelButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CancelButton.Appearance.Options.UseBackColor = True
        Me.CancelButton.Appearance.Options.UseBorderColor = True
        Me.CancelButton.Appearance.Options.UseFont = True
        Me.CancelButton.Appearance.Options.UseForeColor = True
        Me.CancelButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CancelButton.AppearanceHovered.Options.UseBackColor = True
        Me.CancelButton.AppearanceHovered.Options.UseBorderColor = True
        Me.CancelButton.AppearanceHovered.Options.UseForeColor = True
        Me.CancelButton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.CancelButton.AppearancePressed.Options.UseBorderColor = True
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CancelButton.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.CancelButton.Location = New System.Drawing.Point(751, 263)
        Me.CancelButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CancelButton.MaximumSize = New System.Drawing.Size(23, 49)
        Me.CancelButton.MinimumSize = New System.Drawing.Size(243, 111)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(243, 111)
        Me.CancelButton.StyleController = Me.LayoutControl1
        Me.CancelButton.TabIndex = 40
        Me.CancelButton.Text = "ABORT"
        Me.CancelButton.ToolTip = "Open Satellite DB management window"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.Location = New System.Drawing.Point(11, 264)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(117, 25)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(443, 25)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(443, 25)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 41
        Me.LabelControl2.Text = "OUTPUT SETFILE TIME FRAME"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LayoutControlGroup1.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LCIMemo, Me.LCISatDB3, Me.LCITimeFrame, Me.LCISatDB1})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1004, 391)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(7, 7, 7, 7)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(988, 39)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCISatDB3
        '
        Me.LCISatDB3.Control = Me.OKButton
        Me.LCISatDB3.CustomizationFormText = "LCISatDB"
        Me.LCISatDB3.Location = New System.Drawing.Point(501, 253)
        Me.LCISatDB3.Name = "LCISatDB3"
        Me.LCISatDB3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB3.Size = New System.Drawing.Size(240, 122)
        Me.LCISatDB3.Text = "LCISatDB"
        Me.LCISatDB3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB3.TextVisible = False
        '
        'LCITimeFrame
        '
        Me.LCITimeFrame.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCITimeFrame.AppearanceGroup.Options.UseBorderColor = True
        Me.LCITimeFrame.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCITimeFrame.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCITimeFrame.CustomizationFormText = "Simulation Setup"
        Me.LCITimeFrame.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIEpochTime, Me.LCIEpochDate, Me.LCIStep, Me.LCIDuration, Me.LCIGetDateTime, Me.LayoutControlItem2})
        Me.LCITimeFrame.Location = New System.Drawing.Point(0, 253)
        Me.LCITimeFrame.Name = "LCITimeFrame"
        Me.LCITimeFrame.OptionsItemText.TextToControlDistance = 5
        Me.LCITimeFrame.Size = New System.Drawing.Size(501, 122)
        Me.LCITimeFrame.Text = "Simulation Time Frame"
        Me.LCITimeFrame.TextVisible = False
        '
        'LCIGetDateTime
        '
        Me.LCIGetDateTime.Control = Me.LoadDateAndTime
        Me.LCIGetDateTime.CustomizationFormText = "LCIGetDateTime"
        Me.LCIGetDateTime.Location = New System.Drawing.Point(0, 95)
        Me.LCIGetDateTime.Name = "LCIGetDateTime"
        Me.LCIGetDateTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCIGetDateTime.Size = New System.Drawing.Size(495, 21)
        Me.LCIGetDateTime.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGetDateTime.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelControl2
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(495, 27)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCISatDB1
        '
        Me.LCISatDB1.Control = Me.CancelButton
        Me.LCISatDB1.CustomizationFormText = "LCISatDB"
        Me.LCISatDB1.Location = New System.Drawing.Point(741, 253)
        Me.LCISatDB1.Name = "LCISatDB1"
        Me.LCISatDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB1.Size = New System.Drawing.Size(247, 122)
        Me.LCISatDB1.Text = "LCISatDB"
        Me.LCISatDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB1.TextVisible = False
        '
        'TextLabel
        '
        Me.TextLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextLabel.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.TextLabel.Appearance.Options.UseFont = True
        Me.TextLabel.Appearance.Options.UseForeColor = True
        Me.TextLabel.Appearance.Options.UseTextOptions = True
        Me.TextLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextLabel.Location = New System.Drawing.Point(10, 10)
        Me.TextLabel.MinimumSize = New System.Drawing.Size(482, 50)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.Size = New System.Drawing.Size(482, 50)
        Me.TextLabel.TabIndex = 41
        Me.TextLabel.Text = "LabelControl1"
        '
        'MemoEdit2
        '
        Me.MemoEdit2.Location = New System.Drawing.Point(10, 49)
        Me.MemoEdit2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemoEdit2.Name = "MemoEdit2"
        Me.MemoEdit2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MemoEdit2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MemoEdit2.Properties.Appearance.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.MemoEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.MemoEdit2.Properties.Appearance.Options.UseBorderColor = True
        Me.MemoEdit2.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.MemoEdit2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.MemoEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MemoEdit2.Properties.ReadOnly = True
        Me.MemoEdit2.Size = New System.Drawing.Size(984, 210)
        Me.MemoEdit2.StyleController = Me.LayoutControl1
        Me.MemoEdit2.TabIndex = 42
        '
        'EpochTime
        '
        Me.EpochTime.Location = New System.Drawing.Point(162, 319)
        Me.EpochTime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EpochTime.MaximumSize = New System.Drawing.Size(124, 27)
        Me.EpochTime.MinimumSize = New System.Drawing.Size(124, 27)
        Me.EpochTime.Name = "EpochTime"
        Me.EpochTime.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochTime.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochTime.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.EpochTime.Properties.Appearance.Options.UseBackColor = True
        Me.EpochTime.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochTime.Properties.Appearance.Options.UseForeColor = True
        Me.EpochTime.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochTime.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EpochTime.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochTime.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EpochTime.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.EpochTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.EpochTime.Size = New System.Drawing.Size(124, 22)
        Me.EpochTime.StyleController = Me.LayoutControl1
        Me.EpochTime.TabIndex = 29
        '
        'EpochDate
        '
        Me.EpochDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EpochDate.EditValue = Nothing
        Me.EpochDate.Location = New System.Drawing.Point(13, 320)
        Me.EpochDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EpochDate.MaximumSize = New System.Drawing.Size(124, 27)
        Me.EpochDate.MinimumSize = New System.Drawing.Size(124, 27)
        Me.EpochDate.Name = "EpochDate"
        Me.EpochDate.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochDate.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochDate.Properties.AppearanceCalendar.Button.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.AppearanceCalendar.Button.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.AppearanceCalendar.Button.ForeColor = System.Drawing.Color.Black
        Me.EpochDate.Properties.AppearanceCalendar.Button.Options.UseBackColor = True
        Me.EpochDate.Properties.AppearanceCalendar.Button.Options.UseBorderColor = True
        Me.EpochDate.Properties.AppearanceCalendar.Button.Options.UseForeColor = True
        Me.EpochDate.Properties.AppearanceCalendar.ButtonHighlighted.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.AppearanceCalendar.ButtonHighlighted.Options.UseBackColor = True
        Me.EpochDate.Properties.AppearanceCalendar.CalendarHeader.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.AppearanceCalendar.CalendarHeader.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.AppearanceCalendar.CalendarHeader.Options.UseBackColor = True
        Me.EpochDate.Properties.AppearanceCalendar.CalendarHeader.Options.UseBorderColor = True
        Me.EpochDate.Properties.AppearanceCalendar.Header.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.AppearanceCalendar.Header.Options.UseBorderColor = True
        Me.EpochDate.Properties.AppearanceCalendar.HeaderHighlighted.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.AppearanceCalendar.HeaderHighlighted.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.AppearanceCalendar.HeaderHighlighted.Options.UseBackColor = True
        Me.EpochDate.Properties.AppearanceCalendar.HeaderHighlighted.Options.UseBorderColor = True
        Me.EpochDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.EpochDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.EpochDate.Properties.CalendarTimeProperties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.CalendarTimeProperties.Appearance.Options.UseBackColor = True
        SerializableAppearanceObject5.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject5.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.Options.UseBackColor = True
        SerializableAppearanceObject5.Options.UseBorderColor = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        Me.EpochDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.EpochDate.Properties.CalendarView = CType(1, DevExpress.XtraEditors.Repository.CalendarView)
        Me.EpochDate.Properties.HighlightHolidays = False
        Me.EpochDate.Properties.ShowMonthNavigationButtons = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Properties.ShowWeekNumbers = True
        Me.EpochDate.Properties.ShowYearNavigationButtons = DevExpress.Utils.DefaultBoolean.[False]
        Me.EpochDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Size = New System.Drawing.Size(124, 27)
        Me.EpochDate.StyleController = Me.LayoutControl1
        Me.EpochDate.TabIndex = 32
        '
        'TimeStep
        '
        Me.TimeStep.EditValue = CType(10, Short)
        Me.TimeStep.Location = New System.Drawing.Point(290, 320)
        Me.TimeStep.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TimeStep.MaximumSize = New System.Drawing.Size(84, 27)
        Me.TimeStep.MinimumSize = New System.Drawing.Size(84, 27)
        Me.TimeStep.Name = "TimeStep"
        Me.TimeStep.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TimeStep.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TimeStep.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TimeStep.Properties.Appearance.Options.UseBackColor = True
        Me.TimeStep.Properties.Appearance.Options.UseBorderColor = True
        Me.TimeStep.Properties.Appearance.Options.UseForeColor = True
        Me.TimeStep.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeStep.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeStep.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TimeStep.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TimeStep.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeStep.Size = New System.Drawing.Size(84, 27)
        Me.TimeStep.StyleController = Me.LayoutControl1
        Me.TimeStep.TabIndex = 10
        '
        'SimDuration
        '
        Me.SimDuration.EditValue = CType(365, Short)
        Me.SimDuration.Location = New System.Drawing.Point(394, 320)
        Me.SimDuration.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimDuration.MaximumSize = New System.Drawing.Size(93, 27)
        Me.SimDuration.MinimumSize = New System.Drawing.Size(93, 27)
        Me.SimDuration.Name = "SimDuration"
        Me.SimDuration.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SimDuration.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SimDuration.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimDuration.Properties.Appearance.Options.UseBackColor = True
        Me.SimDuration.Properties.Appearance.Options.UseBorderColor = True
        Me.SimDuration.Properties.Appearance.Options.UseForeColor = True
        Me.SimDuration.Properties.Appearance.Options.UseTextOptions = True
        Me.SimDuration.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimDuration.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimDuration.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SimDuration.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimDuration.Size = New System.Drawing.Size(93, 27)
        Me.SimDuration.StyleController = Me.LayoutControl1
        Me.SimDuration.TabIndex = 7
        '
        'LCIMemo
        '
        Me.LCIMemo.Control = Me.MemoEdit2
        Me.LCIMemo.CustomizationFormText = "LCIMemo"
        Me.LCIMemo.Location = New System.Drawing.Point(0, 39)
        Me.LCIMemo.Name = "LCIMemo"
        Me.LCIMemo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMemo.Size = New System.Drawing.Size(988, 214)
        Me.LCIMemo.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMemo.TextVisible = False
        '
        'LCIEpochTime
        '
        Me.LCIEpochTime.Control = Me.EpochTime
        Me.LCIEpochTime.CustomizationFormText = "True Anomaly"
        Me.LCIEpochTime.Location = New System.Drawing.Point(149, 27)
        Me.LCIEpochTime.Name = "LCIEpochTime"
        Me.LCIEpochTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 7, 2)
        Me.LCIEpochTime.Size = New System.Drawing.Size(128, 68)
        Me.LCIEpochTime.Text = "Epoch Time"
        Me.LCIEpochTime.TextAlignMode = CType(1, DevExpress.XtraLayout.TextAlignModeItem)
        Me.LCIEpochTime.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochTime.TextSize = New System.Drawing.Size(67, 16)
        Me.LCIEpochTime.TextToControlDistance = 5
        '
        'LCIEpochDate
        '
        Me.LCIEpochDate.Control = Me.EpochDate
        Me.LCIEpochDate.CustomizationFormText = "Epoch Date"
        Me.LCIEpochDate.Location = New System.Drawing.Point(0, 27)
        Me.LCIEpochDate.MaxSize = New System.Drawing.Size(149, 0)
        Me.LCIEpochDate.MinSize = New System.Drawing.Size(149, 65)
        Me.LCIEpochDate.Name = "LCIEpochDate"
        Me.LCIEpochDate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 7, 2)
        Me.LCIEpochDate.Size = New System.Drawing.Size(149, 68)
        Me.LCIEpochDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEpochDate.Text = "Epoch Date"
        Me.LCIEpochDate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochDate.TextSize = New System.Drawing.Size(88, 16)
        '
        'LCIStep
        '
        Me.LCIStep.Control = Me.TimeStep
        Me.LCIStep.CustomizationFormText = "Step [s]"
        Me.LCIStep.Location = New System.Drawing.Point(277, 27)
        Me.LCIStep.MaxSize = New System.Drawing.Size(170, 68)
        Me.LCIStep.MinSize = New System.Drawing.Size(104, 68)
        Me.LCIStep.Name = "LCIStep"
        Me.LCIStep.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 7, 2)
        Me.LCIStep.Size = New System.Drawing.Size(104, 68)
        Me.LCIStep.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIStep.Text = "Step [s]"
        Me.LCIStep.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIStep.TextSize = New System.Drawing.Size(88, 16)
        '
        'LCIDuration
        '
        Me.LCIDuration.Control = Me.SimDuration
        Me.LCIDuration.CustomizationFormText = "Duration [days]"
        Me.LCIDuration.Location = New System.Drawing.Point(381, 27)
        Me.LCIDuration.MaxSize = New System.Drawing.Size(170, 68)
        Me.LCIDuration.MinSize = New System.Drawing.Size(114, 68)
        Me.LCIDuration.Name = "LCIDuration"
        Me.LCIDuration.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 7, 2)
        Me.LCIDuration.Size = New System.Drawing.Size(114, 68)
        Me.LCIDuration.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDuration.Text = "Duration [days]"
        Me.LCIDuration.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDuration.TextSize = New System.Drawing.Size(88, 16)
        '
        'WarningTimeFrameForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(954, 412)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "WarningTimeFrameForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " "
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        Me.LayoutControl1.PerformLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITimeFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGetDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimDuration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TextLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoEdit2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LCIMemo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents OKButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EpochTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EpochDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TimeStep As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LoadDateAndTime As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimDuration As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCITimeFrame As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIEpochTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEpochDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIStep As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDuration As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGetDateTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
End Class
