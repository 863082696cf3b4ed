<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimeFrameForm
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
        Me.ButtonTimeFrame = New DevExpress.XtraEditors.CheckButton()
        Me.EpochTime = New DevExpress.XtraEditors.TextEdit()
        Me.EpochDate = New DevExpress.XtraEditors.DateEdit()
        Me.TimeStep = New DevExpress.XtraEditors.TextEdit()
        Me.SimDuration = New DevExpress.XtraEditors.TextEdit()
        Me.LoadDateAndTime = New DevExpress.XtraEditors.SimpleButton()
        Me.OKButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCISatDB3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGTimeFrame = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIEpochTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIStep = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDuration = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGetDateTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITimeFrameBtn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimDuration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGTimeFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGetDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITimeFrameBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ButtonTimeFrame)
        Me.LayoutControl1.Controls.Add(Me.EpochTime)
        Me.LayoutControl1.Controls.Add(Me.EpochDate)
        Me.LayoutControl1.Controls.Add(Me.TimeStep)
        Me.LayoutControl1.Controls.Add(Me.SimDuration)
        Me.LayoutControl1.Controls.Add(Me.LoadDateAndTime)
        Me.LayoutControl1.Controls.Add(Me.OKButton)
        Me.LayoutControl1.Controls.Add(Me.CancelButton)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.GridControl2)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.GridControl3)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(638, 1341, 812, 500)
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(782, 568)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ButtonTimeFrame
        '
        Me.ButtonTimeFrame.AllowFocus = False
        Me.ButtonTimeFrame.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.ButtonTimeFrame.Appearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.ButtonTimeFrame.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonTimeFrame.Appearance.ForeColor = System.Drawing.Color.White
        Me.ButtonTimeFrame.Appearance.Options.UseBackColor = True
        Me.ButtonTimeFrame.Appearance.Options.UseBorderColor = True
        Me.ButtonTimeFrame.Appearance.Options.UseFont = True
        Me.ButtonTimeFrame.Appearance.Options.UseForeColor = True
        Me.ButtonTimeFrame.AppearancePressed.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ButtonTimeFrame.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ButtonTimeFrame.AppearancePressed.Options.UseBackColor = True
        Me.ButtonTimeFrame.AppearancePressed.Options.UseForeColor = True
        Me.ButtonTimeFrame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTimeFrame.Location = New System.Drawing.Point(3, 496)
        Me.ButtonTimeFrame.Name = "ButtonTimeFrame"
        Me.ButtonTimeFrame.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.ButtonTimeFrame.Size = New System.Drawing.Size(508, 20)
        Me.ButtonTimeFrame.StyleController = Me.LayoutControl1
        Me.ButtonTimeFrame.TabIndex = 42
        Me.ButtonTimeFrame.Text = "GENERATED SETFILES - SIMULATION TIME FRAME "
        '
        'EpochTime
        '
        Me.EpochTime.Location = New System.Drawing.Point(115, 541)
        Me.EpochTime.MaximumSize = New System.Drawing.Size(106, 22)
        Me.EpochTime.MinimumSize = New System.Drawing.Size(106, 22)
        Me.EpochTime.Name = "EpochTime"
        Me.EpochTime.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochTime.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochTime.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.EpochTime.Properties.Appearance.Options.UseBackColor = True
        Me.EpochTime.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochTime.Properties.Appearance.Options.UseForeColor = True
        Me.EpochTime.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochTime.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.EpochTime.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.EpochTime.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.EpochTime.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.EpochTime.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EpochTime.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochTime.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EpochTime.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.EpochTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.EpochTime.Size = New System.Drawing.Size(106, 22)
        Me.EpochTime.StyleController = Me.LayoutControl1
        Me.EpochTime.TabIndex = 29
        '
        'EpochDate
        '
        Me.EpochDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EpochDate.EditValue = Nothing
        Me.EpochDate.Location = New System.Drawing.Point(5, 541)
        Me.EpochDate.MaximumSize = New System.Drawing.Size(106, 22)
        Me.EpochDate.MinimumSize = New System.Drawing.Size(106, 22)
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
        Me.EpochDate.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.EpochDate.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.EpochDate.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.EpochDate.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.EpochDate.Properties.AppearanceDisabled.Options.UseForeColor = True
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
        Me.EpochDate.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.EpochDate.Properties.HighlightHolidays = False
        Me.EpochDate.Properties.ShowMonthNavigationButtons = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Properties.ShowWeekNumbers = True
        Me.EpochDate.Properties.ShowYearNavigationButtons = DevExpress.Utils.DefaultBoolean.[False]
        Me.EpochDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Size = New System.Drawing.Size(106, 22)
        Me.EpochDate.StyleController = Me.LayoutControl1
        Me.EpochDate.TabIndex = 32
        '
        'TimeStep
        '
        Me.TimeStep.EditValue = CType(10, Short)
        Me.TimeStep.Location = New System.Drawing.Point(225, 541)
        Me.TimeStep.MaximumSize = New System.Drawing.Size(72, 22)
        Me.TimeStep.MinimumSize = New System.Drawing.Size(72, 22)
        Me.TimeStep.Name = "TimeStep"
        Me.TimeStep.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TimeStep.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TimeStep.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TimeStep.Properties.Appearance.Options.UseBackColor = True
        Me.TimeStep.Properties.Appearance.Options.UseBorderColor = True
        Me.TimeStep.Properties.Appearance.Options.UseForeColor = True
        Me.TimeStep.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeStep.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeStep.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.TimeStep.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.TimeStep.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.TimeStep.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TimeStep.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TimeStep.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TimeStep.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeStep.Size = New System.Drawing.Size(72, 22)
        Me.TimeStep.StyleController = Me.LayoutControl1
        Me.TimeStep.TabIndex = 10
        '
        'SimDuration
        '
        Me.SimDuration.EditValue = CType(365, Short)
        Me.SimDuration.Location = New System.Drawing.Point(301, 541)
        Me.SimDuration.MaximumSize = New System.Drawing.Size(80, 22)
        Me.SimDuration.MinimumSize = New System.Drawing.Size(80, 22)
        Me.SimDuration.Name = "SimDuration"
        Me.SimDuration.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SimDuration.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SimDuration.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimDuration.Properties.Appearance.Options.UseBackColor = True
        Me.SimDuration.Properties.Appearance.Options.UseBorderColor = True
        Me.SimDuration.Properties.Appearance.Options.UseForeColor = True
        Me.SimDuration.Properties.Appearance.Options.UseTextOptions = True
        Me.SimDuration.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimDuration.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.SimDuration.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.SimDuration.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.SimDuration.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.SimDuration.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimDuration.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SimDuration.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimDuration.Size = New System.Drawing.Size(80, 22)
        Me.SimDuration.StyleController = Me.LayoutControl1
        Me.SimDuration.TabIndex = 7
        '
        'LoadDateAndTime
        '
        Me.LoadDateAndTime.AllowFocus = False
        Me.LoadDateAndTime.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LoadDateAndTime.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.LoadDateAndTime.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.LoadDateAndTime.Appearance.ForeColor = System.Drawing.Color.White
        Me.LoadDateAndTime.Appearance.Options.UseBackColor = True
        Me.LoadDateAndTime.Appearance.Options.UseBorderColor = True
        Me.LoadDateAndTime.Appearance.Options.UseFont = True
        Me.LoadDateAndTime.Appearance.Options.UseForeColor = True
        Me.LoadDateAndTime.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.LoadDateAndTime.AppearanceDisabled.Options.UseBackColor = True
        Me.LoadDateAndTime.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.LoadDateAndTime.AppearanceHovered.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LoadDateAndTime.AppearanceHovered.Options.UseBackColor = True
        Me.LoadDateAndTime.AppearanceHovered.Options.UseForeColor = True
        Me.LoadDateAndTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadDateAndTime.Enabled = False
        Me.LoadDateAndTime.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LoadDateAndTime.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.LoadDateAndTime.Location = New System.Drawing.Point(389, 520)
        Me.LoadDateAndTime.MaximumSize = New System.Drawing.Size(120, 0)
        Me.LoadDateAndTime.MinimumSize = New System.Drawing.Size(120, 43)
        Me.LoadDateAndTime.Name = "LoadDateAndTime"
        Me.LoadDateAndTime.Size = New System.Drawing.Size(120, 43)
        Me.LoadDateAndTime.StyleController = Me.LayoutControl1
        Me.LoadDateAndTime.TabIndex = 41
        Me.LoadDateAndTime.Text = "GET FROM FIRST " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VICTIM FILE"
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
        Me.OKButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.OKButton.Location = New System.Drawing.Point(516, 495)
        Me.OKButton.MaximumSize = New System.Drawing.Size(20, 71)
        Me.OKButton.MinimumSize = New System.Drawing.Size(130, 71)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(130, 71)
        Me.OKButton.StyleController = Me.LayoutControl1
        Me.OKButton.TabIndex = 40
        Me.OKButton.Text = "OK"
        Me.OKButton.ToolTip = "Open Satellite DB management window"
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
        Me.CancelButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CancelButton.Location = New System.Drawing.Point(650, 495)
        Me.CancelButton.MaximumSize = New System.Drawing.Size(20, 71)
        Me.CancelButton.MinimumSize = New System.Drawing.Size(130, 71)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(130, 71)
        Me.CancelButton.StyleController = Me.LayoutControl1
        Me.CancelButton.TabIndex = 40
        Me.CancelButton.Text = "ABORT"
        Me.CancelButton.ToolTip = "Open Satellite DB management window"
        '
        'GridControl1
        '
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Location = New System.Drawing.Point(5, 25)
        Me.GridControl1.LookAndFeel.SkinName = "Visual Studio 2013 Light"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.MaximumSize = New System.Drawing.Size(771, 128)
        Me.GridControl1.MinimumSize = New System.Drawing.Size(771, 128)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(771, 128)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.ActiveFilterEnabled = False
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.ViewCaption.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.ViewCaption.Options.UseBackColor = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.DetailHeight = 284
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowGroupExpandAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowPartialGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowErrorPanel = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(100, 20)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(776, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(776, 20)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "SIMULATION TIME FRAME FROM VICTIM"
        '
        'GridControl2
        '
        Me.GridControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl2.Location = New System.Drawing.Point(5, 184)
        Me.GridControl2.LookAndFeel.SkinName = "Visual Studio 2013 Light"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl2.MaximumSize = New System.Drawing.Size(0, 128)
        Me.GridControl2.MinimumSize = New System.Drawing.Size(771, 128)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(772, 128)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.ActiveFilterEnabled = False
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.ViewCaption.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.ViewCaption.Options.UseBackColor = True
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView2.DetailHeight = 284
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.GridView2.OptionsBehavior.ReadOnly = True
        Me.GridView2.OptionsCustomization.AllowColumnMoving = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsCustomization.AllowSort = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView2.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.Location = New System.Drawing.Point(3, 162)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(100, 20)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(776, 20)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(776, 20)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 41
        Me.LabelControl2.Text = "VICTIMS ORBIT REFERENCE EPOCH"
        '
        'GridControl3
        '
        Me.GridControl3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl3.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl3.Location = New System.Drawing.Point(5, 343)
        Me.GridControl3.LookAndFeel.SkinName = "Visual Studio 2013 Light"
        Me.GridControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl3.MaximumSize = New System.Drawing.Size(771, 128)
        Me.GridControl3.MinimumSize = New System.Drawing.Size(771, 128)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(771, 128)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.ActiveFilterEnabled = False
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.ViewCaption.BackColor = System.Drawing.Color.White
        Me.GridView3.Appearance.ViewCaption.Options.UseBackColor = True
        Me.GridView3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView3.DetailHeight = 284
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView3.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView3.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView3.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsBehavior.ReadOnly = True
        Me.GridView3.OptionsCustomization.AllowColumnMoving = False
        Me.GridView3.OptionsCustomization.AllowColumnResizing = False
        Me.GridView3.OptionsCustomization.AllowFilter = False
        Me.GridView3.OptionsCustomization.AllowGroup = False
        Me.GridView3.OptionsCustomization.AllowSort = False
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView3.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView3.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView3.OptionsSelection.ShowCheckBoxSelectorInPrintExport = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView3.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView3.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.OptionsView.ShowIndicator = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl3.Location = New System.Drawing.Point(3, 321)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(100, 20)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(776, 20)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(776, 20)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 41
        Me.LabelControl3.Text = "INTERFERERS ORBIT REFERENCE EPOCH"
        '
        'Root
        '
        Me.Root.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.Root.AppearanceGroup.Options.UseBackColor = True
        Me.Root.AppearanceItemCaption.BackColor = System.Drawing.Color.White
        Me.Root.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.Root.AppearanceItemCaption.Options.UseBackColor = True
        Me.Root.AppearanceItemCaption.Options.UseForeColor = True
        Me.Root.AppearanceItemCaption.Options.UseTextOptions = True
        Me.Root.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCISatDB3, Me.LCISatDB1, Me.LCGTimeFrame, Me.EmptySpaceItem2, Me.LayoutControlGroup1, Me.LayoutControlGroup3, Me.LayoutControlGroup4})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(782, 568)
        '
        'LCISatDB3
        '
        Me.LCISatDB3.Control = Me.OKButton
        Me.LCISatDB3.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCISatDB3.CustomizationFormText = "LCISatDB"
        Me.LCISatDB3.Location = New System.Drawing.Point(514, 493)
        Me.LCISatDB3.Name = "LCISatDB3"
        Me.LCISatDB3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB3.Size = New System.Drawing.Size(134, 75)
        Me.LCISatDB3.Text = "LCISatDB"
        Me.LCISatDB3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB3.TextVisible = False
        '
        'LCISatDB1
        '
        Me.LCISatDB1.Control = Me.CancelButton
        Me.LCISatDB1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCISatDB1.CustomizationFormText = "LCISatDB"
        Me.LCISatDB1.Location = New System.Drawing.Point(648, 493)
        Me.LCISatDB1.Name = "LCISatDB1"
        Me.LCISatDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB1.Size = New System.Drawing.Size(134, 75)
        Me.LCISatDB1.Text = "LCISatDB"
        Me.LCISatDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB1.TextVisible = False
        '
        'LCGTimeFrame
        '
        Me.LCGTimeFrame.AppearanceGroup.BorderColor = System.Drawing.Color.Gainsboro
        Me.LCGTimeFrame.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGTimeFrame.AppearanceItemCaption.BackColor = System.Drawing.Color.White
        Me.LCGTimeFrame.AppearanceItemCaption.Options.UseBackColor = True
        Me.LCGTimeFrame.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIEpochTime, Me.LCIEpochDate, Me.LCIStep, Me.LCIDuration, Me.LCIGetDateTime, Me.LCITimeFrameBtn})
        Me.LCGTimeFrame.Location = New System.Drawing.Point(0, 493)
        Me.LCGTimeFrame.Name = "LCGTimeFrame"
        Me.LCGTimeFrame.OptionsItemText.TextToControlDistance = 5
        Me.LCGTimeFrame.Size = New System.Drawing.Size(514, 75)
        Me.LCGTimeFrame.Text = "Simulation Time Frame"
        Me.LCGTimeFrame.TextVisible = False
        '
        'LCIEpochTime
        '
        Me.LCIEpochTime.Control = Me.EpochTime
        Me.LCIEpochTime.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIEpochTime.CustomizationFormText = "True Anomaly"
        Me.LCIEpochTime.Location = New System.Drawing.Point(110, 22)
        Me.LCIEpochTime.Name = "LCIEpochTime"
        Me.LCIEpochTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        Me.LCIEpochTime.Size = New System.Drawing.Size(110, 47)
        Me.LCIEpochTime.Text = "Epoch Time"
        Me.LCIEpochTime.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIEpochTime.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochTime.TextSize = New System.Drawing.Size(54, 13)
        Me.LCIEpochTime.TextToControlDistance = 5
        '
        'LCIEpochDate
        '
        Me.LCIEpochDate.Control = Me.EpochDate
        Me.LCIEpochDate.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIEpochDate.CustomizationFormText = "Epoch Date"
        Me.LCIEpochDate.Location = New System.Drawing.Point(0, 22)
        Me.LCIEpochDate.MaxSize = New System.Drawing.Size(110, 0)
        Me.LCIEpochDate.MinSize = New System.Drawing.Size(110, 43)
        Me.LCIEpochDate.Name = "LCIEpochDate"
        Me.LCIEpochDate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        Me.LCIEpochDate.Size = New System.Drawing.Size(110, 47)
        Me.LCIEpochDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEpochDate.Text = "Epoch Date"
        Me.LCIEpochDate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochDate.TextSize = New System.Drawing.Size(75, 13)
        '
        'LCIStep
        '
        Me.LCIStep.Control = Me.TimeStep
        Me.LCIStep.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIStep.CustomizationFormText = "Step [s]"
        Me.LCIStep.Location = New System.Drawing.Point(220, 22)
        Me.LCIStep.MaxSize = New System.Drawing.Size(125, 45)
        Me.LCIStep.MinSize = New System.Drawing.Size(76, 45)
        Me.LCIStep.Name = "LCIStep"
        Me.LCIStep.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        Me.LCIStep.Size = New System.Drawing.Size(76, 47)
        Me.LCIStep.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIStep.Text = "Step [s]"
        Me.LCIStep.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIStep.TextSize = New System.Drawing.Size(75, 13)
        '
        'LCIDuration
        '
        Me.LCIDuration.Control = Me.SimDuration
        Me.LCIDuration.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIDuration.CustomizationFormText = "Duration [days]"
        Me.LCIDuration.Location = New System.Drawing.Point(296, 22)
        Me.LCIDuration.MaxSize = New System.Drawing.Size(125, 45)
        Me.LCIDuration.MinSize = New System.Drawing.Size(84, 45)
        Me.LCIDuration.Name = "LCIDuration"
        Me.LCIDuration.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        Me.LCIDuration.Size = New System.Drawing.Size(84, 47)
        Me.LCIDuration.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDuration.Text = "Duration [days]"
        Me.LCIDuration.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDuration.TextSize = New System.Drawing.Size(75, 13)
        '
        'LCIGetDateTime
        '
        Me.LCIGetDateTime.Control = Me.LoadDateAndTime
        Me.LCIGetDateTime.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIGetDateTime.CustomizationFormText = "LCIGetDateTime"
        Me.LCIGetDateTime.Location = New System.Drawing.Point(380, 22)
        Me.LCIGetDateTime.Name = "LCIGetDateTime"
        Me.LCIGetDateTime.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 2, 2, 2)
        Me.LCIGetDateTime.Size = New System.Drawing.Size(128, 47)
        Me.LCIGetDateTime.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGetDateTime.TextVisible = False
        '
        'LCITimeFrameBtn
        '
        Me.LCITimeFrameBtn.Control = Me.ButtonTimeFrame
        Me.LCITimeFrameBtn.Location = New System.Drawing.Point(0, 0)
        Me.LCITimeFrameBtn.Name = "LCITimeFrameBtn"
        Me.LCITimeFrameBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LCITimeFrameBtn.Size = New System.Drawing.Size(508, 22)
        Me.LCITimeFrameBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.LCITimeFrameBtn.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 477)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(780, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(94, 14)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(782, 16)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(782, 159)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GridControl1
        Me.LayoutControlItem3.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 3)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(776, 131)
        Me.LayoutControlItem3.Text = "LayoutControlItem7"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(776, 22)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LayoutControlGroup3.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 159)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(782, 159)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.GridControl2
        Me.LayoutControlItem4.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 3)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(776, 131)
        Me.LayoutControlItem4.Text = "LayoutControlItem7"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LabelControl2
        Me.LayoutControlItem5.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(776, 22)
        Me.LayoutControlItem5.Text = "LayoutControlItem1"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.AppearanceGroup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LayoutControlGroup4.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup4.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlItem7})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 318)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(782, 159)
        Me.LayoutControlGroup4.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.GridControl3
        Me.LayoutControlItem6.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 3)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(776, 131)
        Me.LayoutControlItem6.Text = "LayoutControlItem7"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.LabelControl3
        Me.LayoutControlItem7.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(776, 22)
        Me.LayoutControlItem7.Text = "LayoutControlItem1"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'TimeFrameForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(782, 568)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "TimeFrameForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Simulation Time Frame"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimDuration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGTimeFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGetDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITimeFrameBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EpochTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EpochDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TimeStep As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimDuration As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LoadDateAndTime As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCGTimeFrame As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIEpochTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEpochDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIStep As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDuration As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGetDateTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents OKButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISatDB1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ButtonTimeFrame As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCITimeFrameBtn As DevExpress.XtraLayout.LayoutControlItem
End Class
