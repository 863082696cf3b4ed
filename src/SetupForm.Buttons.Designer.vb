Partial Class SetupForm
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponentPart3()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupForm))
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
		Me.REC363.Appearance.BorderColor = System.Drawing.Color.Transparent
		Me.REC363.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.REC363.Appearance.ForeColor = System.Drawing.Color.White
		Me.REC363.Appearance.Options.UseBackColor = True
		Me.REC363.Appearance.Options.UseBorderColor = True
		Me.REC363.Appearance.Options.UseFont = True
		Me.REC363.Appearance.Options.UseForeColor = True
		Me.REC363.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
		Me.REC363.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
		Me.REC363.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.REC363.AppearanceHovered.Options.UseBackColor = True
		Me.REC363.AppearanceHovered.Options.UseBorderColor = True
		Me.REC363.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
		Me.REC363.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
		Me.REC363.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.REC363.AppearancePressed.ForeColor = System.Drawing.Color.White
		Me.REC363.AppearancePressed.Options.UseBackColor = True
		Me.REC363.AppearancePressed.Options.UseBorderColor = True
		Me.REC363.AppearancePressed.Options.UseFont = True
		Me.REC363.AppearancePressed.Options.UseForeColor = True
		Me.REC363.Cursor = System.Windows.Forms.Cursors.Hand
		Me.REC363.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.REC363.Location = New System.Drawing.Point(130, 462)
		Me.REC363.MaximumSize = New System.Drawing.Size(121, 0)
		Me.REC363.MinimumSize = New System.Drawing.Size(121, 33)
		Me.REC363.Name = "REC363"
		Me.REC363.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
		Me.REC363.Size = New System.Drawing.Size(121, 33)
		Me.REC363.StyleController = Me.LayoutControlMain
		Me.REC363.TabIndex = 19
		Me.REC363.Text = "REC 363"
		'
		'EpochDate
		'
		Me.EpochDate.Cursor = System.Windows.Forms.Cursors.Hand
		Me.EpochDate.EditValue = Nothing
		Me.EpochDate.Location = New System.Drawing.Point(5, 130)
		Me.EpochDate.MaximumSize = New System.Drawing.Size(121, 20)
		Me.EpochDate.MinimumSize = New System.Drawing.Size(121, 20)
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
		Me.EpochDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
		Me.EpochDate.Properties.CalendarTimeProperties.Appearance.BackColor = System.Drawing.Color.White
		Me.EpochDate.Properties.CalendarTimeProperties.Appearance.Options.UseBackColor = True
		SerializableAppearanceObject5.BackColor = System.Drawing.Color.White
		SerializableAppearanceObject5.BorderColor = System.Drawing.Color.White
		SerializableAppearanceObject5.ForeColor = System.Drawing.Color.SlateGray
		SerializableAppearanceObject5.Options.UseBackColor = True
		SerializableAppearanceObject5.Options.UseBorderColor = True
		SerializableAppearanceObject5.Options.UseForeColor = True
		Me.EpochDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
		Me.EpochDate.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
		Me.EpochDate.Properties.HighlightHolidays = False
		Me.EpochDate.Properties.ShowMonthNavigationButtons = DevExpress.Utils.DefaultBoolean.[True]
		Me.EpochDate.Properties.ShowWeekNumbers = True
		Me.EpochDate.Properties.ShowYearNavigationButtons = DevExpress.Utils.DefaultBoolean.[False]
		Me.EpochDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
		Me.EpochDate.Size = New System.Drawing.Size(121, 20)
		Me.EpochDate.StyleController = Me.LayoutControlMain
		Me.EpochDate.TabIndex = 32
		'
		'AntennaPatternPreview
		'
		Me.AntennaPatternPreview.AllowFocus = False
		Me.AntennaPatternPreview.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.AntennaPatternPreview.Appearance.BorderColor = System.Drawing.Color.SlateGray
		Me.AntennaPatternPreview.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.AntennaPatternPreview.Appearance.ForeColor = System.Drawing.Color.Snow
		Me.AntennaPatternPreview.Appearance.Options.UseBackColor = True
		Me.AntennaPatternPreview.Appearance.Options.UseBorderColor = True
		Me.AntennaPatternPreview.Appearance.Options.UseFont = True
		Me.AntennaPatternPreview.Appearance.Options.UseForeColor = True
		Me.AntennaPatternPreview.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
		Me.AntennaPatternPreview.AppearanceHovered.BorderColor = System.Drawing.Color.LightSlateGray
		Me.AntennaPatternPreview.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.AntennaPatternPreview.AppearanceHovered.Options.UseBackColor = True
		Me.AntennaPatternPreview.AppearanceHovered.Options.UseBorderColor = True
		Me.AntennaPatternPreview.AppearanceHovered.Options.UseForeColor = True
		Me.AntennaPatternPreview.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
		Me.AntennaPatternPreview.AppearancePressed.Options.UseBorderColor = True
		Me.AntennaPatternPreview.Cursor = System.Windows.Forms.Cursors.Hand
		Me.AntennaPatternPreview.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.AntennaPatternPreview.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
		Me.AntennaPatternPreview.Location = New System.Drawing.Point(130, 342)
		Me.AntennaPatternPreview.MaximumSize = New System.Drawing.Size(121, 40)
		Me.AntennaPatternPreview.MinimumSize = New System.Drawing.Size(121, 40)
		Me.AntennaPatternPreview.Name = "AntennaPatternPreview"
		Me.AntennaPatternPreview.Size = New System.Drawing.Size(121, 40)
		Me.AntennaPatternPreview.StyleController = Me.LayoutControlMain
		Me.AntennaPatternPreview.TabIndex = 40
		Me.AntennaPatternPreview.Text = "ANTENNA PATTERNS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PREVIEW"
		'
		'GSOUtilities
		'
		Me.GSOUtilities.AllowFocus = False
		Me.GSOUtilities.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.GSOUtilities.Appearance.BorderColor = System.Drawing.Color.SlateGray
		Me.GSOUtilities.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.GSOUtilities.Appearance.ForeColor = System.Drawing.Color.Snow
		Me.GSOUtilities.Appearance.Options.UseBackColor = True
		Me.GSOUtilities.Appearance.Options.UseBorderColor = True
		Me.GSOUtilities.Appearance.Options.UseFont = True
		Me.GSOUtilities.Appearance.Options.UseForeColor = True
		Me.GSOUtilities.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
		Me.GSOUtilities.AppearanceHovered.BorderColor = System.Drawing.Color.LightSlateGray
		Me.GSOUtilities.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.GSOUtilities.AppearanceHovered.Options.UseBackColor = True
		Me.GSOUtilities.AppearanceHovered.Options.UseBorderColor = True
		Me.GSOUtilities.AppearanceHovered.Options.UseForeColor = True
		Me.GSOUtilities.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
		Me.GSOUtilities.AppearancePressed.Options.UseBorderColor = True
		Me.GSOUtilities.Cursor = System.Windows.Forms.Cursors.Hand
		Me.GSOUtilities.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.GSOUtilities.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
		Me.GSOUtilities.Location = New System.Drawing.Point(255, 386)
		Me.GSOUtilities.MaximumSize = New System.Drawing.Size(121, 40)
		Me.GSOUtilities.MinimumSize = New System.Drawing.Size(121, 40)
		Me.GSOUtilities.Name = "GSOUtilities"
		Me.GSOUtilities.Size = New System.Drawing.Size(121, 40)
		Me.GSOUtilities.StyleController = Me.LayoutControlMain
		Me.GSOUtilities.TabIndex = 40
		Me.GSOUtilities.Text = "GSO and SSO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UTILITIES"
		'
		'ExternalConversion
		'
		Me.ExternalConversion.AllowFocus = False
		Me.ExternalConversion.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.ExternalConversion.Appearance.BorderColor = System.Drawing.Color.SlateGray
		Me.ExternalConversion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.ExternalConversion.Appearance.ForeColor = System.Drawing.Color.Snow
		Me.ExternalConversion.Appearance.Options.UseBackColor = True
		Me.ExternalConversion.Appearance.Options.UseBorderColor = True
		Me.ExternalConversion.Appearance.Options.UseFont = True
		Me.ExternalConversion.Appearance.Options.UseForeColor = True
		Me.ExternalConversion.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
		Me.ExternalConversion.AppearanceHovered.BorderColor = System.Drawing.Color.LightSlateGray
		Me.ExternalConversion.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.ExternalConversion.AppearanceHovered.Options.UseBackColor = True
		Me.ExternalConversion.AppearanceHovered.Options.UseBorderColor = True
		Me.ExternalConversion.AppearanceHovered.Options.UseForeColor = True
		Me.ExternalConversion.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
		Me.ExternalConversion.AppearancePressed.Options.UseBorderColor = True
		Me.ExternalConversion.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ExternalConversion.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.ExternalConversion.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
		Me.ExternalConversion.Location = New System.Drawing.Point(130, 386)
		Me.ExternalConversion.MaximumSize = New System.Drawing.Size(121, 40)
		Me.ExternalConversion.MinimumSize = New System.Drawing.Size(121, 40)
		Me.ExternalConversion.Name = "ExternalConversion"
		Me.ExternalConversion.Size = New System.Drawing.Size(121, 40)
		Me.ExternalConversion.StyleController = Me.LayoutControlMain
		Me.ExternalConversion.TabIndex = 40
		Me.ExternalConversion.Text = "EXTERNAL FILE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CONVERSION"
		'
		'CloseButton
		'
		Me.CloseButton.AllowFocus = False
		Me.CloseButton.Appearance.BackColor = System.Drawing.Color.DarkRed
		Me.CloseButton.Appearance.BorderColor = System.Drawing.Color.Transparent
		Me.CloseButton.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CloseButton.Appearance.ForeColor = System.Drawing.Color.White
		Me.CloseButton.Appearance.Options.UseBackColor = True
		Me.CloseButton.Appearance.Options.UseBorderColor = True
		Me.CloseButton.Appearance.Options.UseFont = True
		Me.CloseButton.Appearance.Options.UseForeColor = True
		Me.CloseButton.AppearanceHovered.BackColor = System.Drawing.Color.Brown
		Me.CloseButton.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
		Me.CloseButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.CloseButton.AppearanceHovered.Options.UseBackColor = True
		Me.CloseButton.AppearanceHovered.Options.UseBorderColor = True
		Me.CloseButton.AppearanceHovered.Options.UseForeColor = True
		Me.CloseButton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
		Me.CloseButton.AppearancePressed.Options.UseBorderColor = True
		Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CloseButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.CloseButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
		Me.CloseButton.ImageOptions.ImageUri.Uri = "Cancel;Size32x32;GrayScaled"
		Me.CloseButton.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
		Me.CloseButton.Location = New System.Drawing.Point(892, 510)
		Me.CloseButton.MaximumSize = New System.Drawing.Size(102, 102)
		Me.CloseButton.MinimumSize = New System.Drawing.Size(102, 60)
		Me.CloseButton.Name = "CloseButton"
		Me.CloseButton.Size = New System.Drawing.Size(102, 76)
		Me.CloseButton.StyleController = Me.LayoutControlMain
		Me.CloseButton.TabIndex = 38
		Me.CloseButton.Text = "QUIT"
		'
		'DataStorage
		'
		Me.DataStorage.AllowFocus = False
		Me.DataStorage.Appearance.BackColor = System.Drawing.Color.DarkGreen
		Me.DataStorage.Appearance.BorderColor = System.Drawing.Color.Transparent
		Me.DataStorage.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.DataStorage.Appearance.ForeColor = System.Drawing.Color.Snow
		Me.DataStorage.Appearance.Options.UseBackColor = True
		Me.DataStorage.Appearance.Options.UseBorderColor = True
		Me.DataStorage.Appearance.Options.UseFont = True
		Me.DataStorage.Appearance.Options.UseForeColor = True
		Me.DataStorage.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
		Me.DataStorage.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.DataStorage.AppearanceHovered.Options.UseBorderColor = True
		Me.DataStorage.AppearanceHovered.Options.UseForeColor = True
		Me.DataStorage.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
		Me.DataStorage.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
		Me.DataStorage.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.DataStorage.AppearancePressed.ForeColor = System.Drawing.Color.White
		Me.DataStorage.AppearancePressed.Options.UseBackColor = True
		Me.DataStorage.AppearancePressed.Options.UseBorderColor = True
		Me.DataStorage.AppearancePressed.Options.UseFont = True
		Me.DataStorage.AppearancePressed.Options.UseForeColor = True
		Me.DataStorage.Cursor = System.Windows.Forms.Cursors.Hand
		Me.DataStorage.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.DataStorage.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
		Me.DataStorage.Location = New System.Drawing.Point(5, 462)
		Me.DataStorage.MaximumSize = New System.Drawing.Size(121, 0)
		Me.DataStorage.MinimumSize = New System.Drawing.Size(121, 33)
		Me.DataStorage.Name = "DataStorage"
		Me.DataStorage.Size = New System.Drawing.Size(121, 33)
		Me.DataStorage.StyleController = Me.LayoutControlMain
		Me.DataStorage.TabIndex = 40
		Me.DataStorage.Text = "DATA STORAGE"
		'
		'ESDB
		'
		Me.ESDB.AllowFocus = False
		Me.ESDB.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.ESDB.Appearance.BorderColor = System.Drawing.Color.SlateGray
		Me.ESDB.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.ESDB.Appearance.ForeColor = System.Drawing.Color.Snow
		Me.ESDB.Appearance.Options.UseBackColor = True
		Me.ESDB.Appearance.Options.UseBorderColor = True
		Me.ESDB.Appearance.Options.UseFont = True
		Me.ESDB.Appearance.Options.UseForeColor = True
		Me.ESDB.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
		Me.ESDB.AppearanceHovered.BorderColor = System.Drawing.Color.LightSlateGray
		Me.ESDB.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.ESDB.AppearanceHovered.Options.UseBackColor = True
		Me.ESDB.AppearanceHovered.Options.UseBorderColor = True
		Me.ESDB.AppearanceHovered.Options.UseForeColor = True
		Me.ESDB.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
		Me.ESDB.AppearancePressed.Options.UseBorderColor = True
		Me.ESDB.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ESDB.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.ESDB.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
		Me.ESDB.Location = New System.Drawing.Point(5, 386)
		Me.ESDB.MaximumSize = New System.Drawing.Size(121, 40)
		Me.ESDB.MinimumSize = New System.Drawing.Size(121, 40)
		Me.ESDB.Name = "ESDB"
		Me.ESDB.Size = New System.Drawing.Size(121, 40)
		Me.ESDB.StyleController = Me.LayoutControlMain
		Me.ESDB.TabIndex = 40
		Me.ESDB.Text = "EARTH STATIONS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DATABASE"
		'
		'AreaTool
		'
		Me.AreaTool.AllowFocus = False
		Me.AreaTool.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.AreaTool.Appearance.BorderColor = System.Drawing.Color.SlateGray
		Me.AreaTool.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.AreaTool.Appearance.ForeColor = System.Drawing.Color.Snow
		Me.AreaTool.Appearance.Options.UseBackColor = True
		Me.AreaTool.Appearance.Options.UseBorderColor = True
		Me.AreaTool.Appearance.Options.UseFont = True
		Me.AreaTool.Appearance.Options.UseForeColor = True
		Me.AreaTool.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
		Me.AreaTool.AppearanceHovered.BorderColor = System.Drawing.Color.LightSlateGray
		Me.AreaTool.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.AreaTool.AppearanceHovered.Options.UseBackColor = True
		Me.AreaTool.AppearanceHovered.Options.UseBorderColor = True
		Me.AreaTool.AppearanceHovered.Options.UseForeColor = True
		Me.AreaTool.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
		Me.AreaTool.AppearancePressed.Options.UseBorderColor = True
		Me.AreaTool.Cursor = System.Windows.Forms.Cursors.Hand
		Me.AreaTool.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.AreaTool.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
		Me.AreaTool.Location = New System.Drawing.Point(255, 342)
		Me.AreaTool.MaximumSize = New System.Drawing.Size(121, 40)
		Me.AreaTool.MinimumSize = New System.Drawing.Size(121, 40)
		Me.AreaTool.Name = "AreaTool"
		Me.AreaTool.Size = New System.Drawing.Size(121, 40)
		Me.AreaTool.StyleController = Me.LayoutControlMain
		Me.AreaTool.TabIndex = 39
		Me.AreaTool.Text = "EARTH SURFACE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AREA TOOL"
		'
		'CONTINUOSbtn
		'
		Me.CONTINUOSbtn.AllowFocus = False
		Me.CONTINUOSbtn.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.CONTINUOSbtn.Appearance.BorderColor = System.Drawing.Color.Transparent
		Me.CONTINUOSbtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.CONTINUOSbtn.Appearance.ForeColor = System.Drawing.Color.White
		Me.CONTINUOSbtn.Appearance.Options.UseBackColor = True
		Me.CONTINUOSbtn.Appearance.Options.UseBorderColor = True
		Me.CONTINUOSbtn.Appearance.Options.UseFont = True
		Me.CONTINUOSbtn.Appearance.Options.UseForeColor = True
		Me.CONTINUOSbtn.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.CONTINUOSbtn.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.CONTINUOSbtn.AppearancePressed.Options.UseBackColor = True
		Me.CONTINUOSbtn.AppearancePressed.Options.UseFont = True
		Me.CONTINUOSbtn.Cursor = System.Windows.Forms.Cursors.Hand
		Me.CONTINUOSbtn.Location = New System.Drawing.Point(2, 536)
		Me.CONTINUOSbtn.MaximumSize = New System.Drawing.Size(110, 24)
		Me.CONTINUOSbtn.MinimumSize = New System.Drawing.Size(110, 24)
		Me.CONTINUOSbtn.Name = "CONTINUOSbtn"
		Me.CONTINUOSbtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
		Me.CONTINUOSbtn.Size = New System.Drawing.Size(110, 24)
		Me.CONTINUOSbtn.StyleController = Me.LayoutControlMain
		Me.CONTINUOSbtn.TabIndex = 45
		Me.CONTINUOSbtn.Text = "CONTINUOS MODE"
		'
		'SINGLEbtn
		'
		Me.SINGLEbtn.AllowFocus = False
		Me.SINGLEbtn.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.SINGLEbtn.Appearance.BorderColor = System.Drawing.Color.Transparent
		Me.SINGLEbtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.SINGLEbtn.Appearance.ForeColor = System.Drawing.Color.White
		Me.SINGLEbtn.Appearance.Options.UseBackColor = True
		Me.SINGLEbtn.Appearance.Options.UseBorderColor = True
		Me.SINGLEbtn.Appearance.Options.UseFont = True
		Me.SINGLEbtn.Appearance.Options.UseForeColor = True
		Me.SINGLEbtn.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.SINGLEbtn.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.SINGLEbtn.AppearancePressed.Options.UseBackColor = True
		Me.SINGLEbtn.AppearancePressed.Options.UseFont = True
		Me.SINGLEbtn.Cursor = System.Windows.Forms.Cursors.Hand
		Me.SINGLEbtn.Location = New System.Drawing.Point(2, 562)
		Me.SINGLEbtn.MaximumSize = New System.Drawing.Size(110, 24)
		Me.SINGLEbtn.MinimumSize = New System.Drawing.Size(110, 24)
		Me.SINGLEbtn.Name = "SINGLEbtn"
		Me.SINGLEbtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
		Me.SINGLEbtn.Size = New System.Drawing.Size(110, 24)
		Me.SINGLEbtn.StyleController = Me.LayoutControlMain
		Me.SINGLEbtn.TabIndex = 45
		Me.SINGLEbtn.Text = "SINGLE MODE"
		'
		'MapPostProcessing
		'
		Me.MapPostProcessing.AllowFocus = False
		Me.MapPostProcessing.Appearance.BackColor = System.Drawing.Color.DarkRed
		Me.MapPostProcessing.Appearance.BorderColor = System.Drawing.Color.Transparent
		Me.MapPostProcessing.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.MapPostProcessing.Appearance.ForeColor = System.Drawing.Color.White
		Me.MapPostProcessing.Appearance.Options.UseBackColor = True
		Me.MapPostProcessing.Appearance.Options.UseBorderColor = True
		Me.MapPostProcessing.Appearance.Options.UseFont = True
		Me.MapPostProcessing.Appearance.Options.UseForeColor = True
		Me.MapPostProcessing.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
		Me.MapPostProcessing.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
		Me.MapPostProcessing.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.MapPostProcessing.AppearanceHovered.Options.UseBackColor = True
		Me.MapPostProcessing.AppearanceHovered.Options.UseBorderColor = True
		Me.MapPostProcessing.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
		Me.MapPostProcessing.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
		Me.MapPostProcessing.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MapPostProcessing.AppearancePressed.ForeColor = System.Drawing.Color.White
		Me.MapPostProcessing.AppearancePressed.Options.UseBackColor = True
		Me.MapPostProcessing.AppearancePressed.Options.UseBorderColor = True
		Me.MapPostProcessing.AppearancePressed.Options.UseFont = True
		Me.MapPostProcessing.AppearancePressed.Options.UseForeColor = True
		Me.MapPostProcessing.Cursor = System.Windows.Forms.Cursors.Hand
		Me.MapPostProcessing.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.MapPostProcessing.Location = New System.Drawing.Point(255, 462)
		Me.MapPostProcessing.MaximumSize = New System.Drawing.Size(121, 0)
		Me.MapPostProcessing.MinimumSize = New System.Drawing.Size(121, 33)
		Me.MapPostProcessing.Name = "MapPostProcessing"
		Me.MapPostProcessing.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
		Me.MapPostProcessing.Size = New System.Drawing.Size(121, 33)
		Me.MapPostProcessing.StyleController = Me.LayoutControlMain
		Me.MapPostProcessing.TabIndex = 19
		Me.MapPostProcessing.Text = "POST PROCESSING" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2D / 3D DISPLAY"
		'
		'AntennaPatterns
		'
		Me.AntennaPatterns.AllowFocus = False
		Me.AntennaPatterns.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.AntennaPatterns.Appearance.BorderColor = System.Drawing.Color.SlateGray
		Me.AntennaPatterns.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.AntennaPatterns.Appearance.ForeColor = System.Drawing.Color.Snow
		Me.AntennaPatterns.Appearance.Options.UseBackColor = True
		Me.AntennaPatterns.Appearance.Options.UseBorderColor = True
		Me.AntennaPatterns.Appearance.Options.UseFont = True
		Me.AntennaPatterns.Appearance.Options.UseForeColor = True
		Me.AntennaPatterns.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
		Me.AntennaPatterns.AppearanceHovered.BorderColor = System.Drawing.Color.LightSlateGray
		Me.AntennaPatterns.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.AntennaPatterns.AppearanceHovered.Options.UseBackColor = True
		Me.AntennaPatterns.AppearanceHovered.Options.UseBorderColor = True
		Me.AntennaPatterns.AppearanceHovered.Options.UseForeColor = True
		Me.AntennaPatterns.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
		Me.AntennaPatterns.AppearancePressed.Options.UseBorderColor = True
		Me.AntennaPatterns.Cursor = System.Windows.Forms.Cursors.Hand
		Me.AntennaPatterns.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.AntennaPatterns.Location = New System.Drawing.Point(380, 462)
		Me.AntennaPatterns.MaximumSize = New System.Drawing.Size(121, 0)
		Me.AntennaPatterns.MinimumSize = New System.Drawing.Size(121, 33)
		Me.AntennaPatterns.Name = "AntennaPatterns"
		Me.AntennaPatterns.Size = New System.Drawing.Size(121, 33)
		Me.AntennaPatterns.StyleController = Me.LayoutControlMain
		Me.AntennaPatterns.TabIndex = 41
		Me.AntennaPatterns.Text = "ALL ANTENNA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PATTERNS"
		'
		'MultiRunBtn
		'
		Me.MultiRunBtn.AllowFocus = False
		Me.MultiRunBtn.Appearance.BackColor = System.Drawing.Color.White
		Me.MultiRunBtn.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.MultiRunBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.MultiRunBtn.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.MultiRunBtn.Appearance.Options.UseBackColor = True
		Me.MultiRunBtn.Appearance.Options.UseBorderColor = True
		Me.MultiRunBtn.Appearance.Options.UseFont = True
		Me.MultiRunBtn.Appearance.Options.UseForeColor = True
		Me.MultiRunBtn.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.MultiRunBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.MultiRunBtn.AppearanceHovered.Options.UseBackColor = True
		Me.MultiRunBtn.AppearanceHovered.Options.UseForeColor = True
		Me.MultiRunBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
		Me.MultiRunBtn.AppearancePressed.Options.UseBorderColor = True
		Me.MultiRunBtn.Cursor = System.Windows.Forms.Cursors.Hand
		Me.MultiRunBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.MultiRunBtn.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
		Me.MultiRunBtn.Location = New System.Drawing.Point(744, 510)
		Me.MultiRunBtn.MaximumSize = New System.Drawing.Size(144, 76)
		Me.MultiRunBtn.MinimumSize = New System.Drawing.Size(144, 76)
		Me.MultiRunBtn.Name = "MultiRunBtn"
		Me.MultiRunBtn.Size = New System.Drawing.Size(144, 76)
		Me.MultiRunBtn.StyleController = Me.LayoutControlMain
		Me.MultiRunBtn.TabIndex = 40
		Me.MultiRunBtn.Text = "MULTI-RUN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MANAGER"
		'
		'IoCriterionBtn
		'
		Me.IoCriterionBtn.AllowFocus = False
		Me.IoCriterionBtn.Appearance.BackColor = System.Drawing.Color.White
		Me.IoCriterionBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
		Me.IoCriterionBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.IoCriterionBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
		Me.IoCriterionBtn.Appearance.Options.UseBackColor = True
		Me.IoCriterionBtn.Appearance.Options.UseBorderColor = True
		Me.IoCriterionBtn.Appearance.Options.UseFont = True
		Me.IoCriterionBtn.Appearance.Options.UseForeColor = True
		Me.IoCriterionBtn.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
		Me.IoCriterionBtn.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
		Me.IoCriterionBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.IoCriterionBtn.AppearanceHovered.Options.UseBackColor = True
		Me.IoCriterionBtn.AppearanceHovered.Options.UseBorderColor = True
		Me.IoCriterionBtn.AppearanceHovered.Options.UseForeColor = True
		Me.IoCriterionBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
		Me.IoCriterionBtn.AppearancePressed.Options.UseBorderColor = True
		Me.IoCriterionBtn.Cursor = System.Windows.Forms.Cursors.Hand
		Me.IoCriterionBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.IoCriterionBtn.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
		Me.IoCriterionBtn.Location = New System.Drawing.Point(5, 284)
		Me.IoCriterionBtn.MaximumSize = New System.Drawing.Size(496, 10)
		Me.IoCriterionBtn.MinimumSize = New System.Drawing.Size(371, 22)
		Me.IoCriterionBtn.Name = "IoCriterionBtn"
		Me.IoCriterionBtn.Size = New System.Drawing.Size(372, 22)
		Me.IoCriterionBtn.StyleController = Me.LayoutControlMain
		Me.IoCriterionBtn.TabIndex = 39
		Me.IoCriterionBtn.Text = "ADDITIONAL INTERFERENCE DENSITY CRITERIA"
		'
		'LinkMgmBtn
		'
		Me.LinkMgmBtn.AllowFocus = False
		Me.LinkMgmBtn.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.LinkMgmBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
		Me.LinkMgmBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.LinkMgmBtn.Appearance.ForeColor = System.Drawing.Color.White
		Me.LinkMgmBtn.Appearance.Options.UseBackColor = True
		Me.LinkMgmBtn.Appearance.Options.UseBorderColor = True
		Me.LinkMgmBtn.Appearance.Options.UseFont = True
		Me.LinkMgmBtn.Appearance.Options.UseForeColor = True
		Me.LinkMgmBtn.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
		Me.LinkMgmBtn.AppearanceHovered.BorderColor = System.Drawing.Color.LightSlateGray
		Me.LinkMgmBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.LinkMgmBtn.AppearanceHovered.Options.UseBackColor = True
		Me.LinkMgmBtn.AppearanceHovered.Options.UseBorderColor = True
		Me.LinkMgmBtn.AppearanceHovered.Options.UseForeColor = True
		Me.LinkMgmBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
		Me.LinkMgmBtn.AppearancePressed.Options.UseBorderColor = True
		Me.LinkMgmBtn.Cursor = System.Windows.Forms.Cursors.Hand
		Me.LinkMgmBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.LinkMgmBtn.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
		Me.LinkMgmBtn.Location = New System.Drawing.Point(380, 342)
		Me.LinkMgmBtn.MaximumSize = New System.Drawing.Size(121, 40)
		Me.LinkMgmBtn.MinimumSize = New System.Drawing.Size(121, 40)
		Me.LinkMgmBtn.Name = "LinkMgmBtn"
		Me.LinkMgmBtn.Size = New System.Drawing.Size(121, 40)
		Me.LinkMgmBtn.StyleController = Me.LayoutControlMain
		Me.LinkMgmBtn.TabIndex = 39
		Me.LinkMgmBtn.Text = "LINK SETUP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MANAGER"
		'
		'SimpleButton1
		'
		Me.SimpleButton1.AllowFocus = False
		Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.SlateGray
		Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
		Me.SimpleButton1.Appearance.Options.UseBackColor = True
		Me.SimpleButton1.Appearance.Options.UseBorderColor = True
		Me.SimpleButton1.Appearance.Options.UseFont = True
		Me.SimpleButton1.Appearance.Options.UseForeColor = True
		Me.SimpleButton1.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
		Me.SimpleButton1.AppearanceHovered.BorderColor = System.Drawing.Color.LightSlateGray
		Me.SimpleButton1.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.SimpleButton1.AppearanceHovered.Options.UseBackColor = True
		Me.SimpleButton1.AppearanceHovered.Options.UseBorderColor = True
		Me.SimpleButton1.AppearanceHovered.Options.UseForeColor = True
		Me.SimpleButton1.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
		Me.SimpleButton1.AppearancePressed.Options.UseBorderColor = True
		Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.SimpleButton1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.SimpleButton1.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
		Me.SimpleButton1.Location = New System.Drawing.Point(380, 386)
		Me.SimpleButton1.MaximumSize = New System.Drawing.Size(121, 40)
		Me.SimpleButton1.MinimumSize = New System.Drawing.Size(121, 40)
		Me.SimpleButton1.Name = "SimpleButton1"
		Me.SimpleButton1.Size = New System.Drawing.Size(121, 40)
		Me.SimpleButton1.StyleController = Me.LayoutControlMain
		Me.SimpleButton1.TabIndex = 40
		Me.SimpleButton1.Text = "SETFILE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GENERATOR"
		'
		'SaveAsButton
		'
		Me.SaveAsButton.AllowFocus = False
		Me.SaveAsButton.Appearance.BackColor = System.Drawing.Color.White
		Me.SaveAsButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
		Me.SaveAsButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.SaveAsButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
		Me.SaveAsButton.Appearance.Options.UseBackColor = True
		Me.SaveAsButton.Appearance.Options.UseBorderColor = True
		Me.SaveAsButton.Appearance.Options.UseFont = True
		Me.SaveAsButton.Appearance.Options.UseForeColor = True
		Me.SaveAsButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
		Me.SaveAsButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
		Me.SaveAsButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.SaveAsButton.AppearanceHovered.Options.UseBackColor = True
		Me.SaveAsButton.AppearanceHovered.Options.UseBorderColor = True
		Me.SaveAsButton.AppearanceHovered.Options.UseForeColor = True
		Me.SaveAsButton.Cursor = System.Windows.Forms.Cursors.Hand
		Me.SaveAsButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
		Me.SaveAsButton.ImageOptions.Image = CType(resources.GetObject("SaveAsButton.ImageOptions.Image"), System.Drawing.Image)
		Me.SaveAsButton.ImageOptions.ImageUri.Uri = "Save;Size32x32;GrayScaled"
		Me.SaveAsButton.ImageOptions.Location = CType(1, DevExpress.XtraEditors.ImageLocation)
		Me.SaveAsButton.Location = New System.Drawing.Point(254, 26)
		Me.SaveAsButton.MaximumSize = New System.Drawing.Size(124, 24)
		Me.SaveAsButton.MinimumSize = New System.Drawing.Size(24, 24)
		Me.SaveAsButton.Name = "SaveAsButton"
		Me.SaveAsButton.Size = New System.Drawing.Size(123, 24)
		Me.SaveAsButton.StyleController = Me.LayoutControlMain
		Me.SaveAsButton.TabIndex = 9
		Me.SaveAsButton.Text = "Save as"
		Me.SaveAsButton.ToolTip = "Save as"
		'
		'IoProbability
		'
		Me.IoProbability.EditValue = -190.0!
		Me.IoProbability.Location = New System.Drawing.Point(255, 219)
		Me.IoProbability.MaximumSize = New System.Drawing.Size(121, 0)
		Me.IoProbability.MinimumSize = New System.Drawing.Size(121, 0)
		Me.IoProbability.Name = "IoProbability"
		Me.IoProbability.Properties.Appearance.BackColor = System.Drawing.Color.White
		Me.IoProbability.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
		Me.IoProbability.Properties.Appearance.ForeColor = System.Drawing.Color.Black
	End Sub
End Class
