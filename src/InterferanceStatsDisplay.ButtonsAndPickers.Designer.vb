Partial Class InterferanceStatsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InterferanceStatsDisplay))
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
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.ReferenceBWlabel.Appearance.ForeColor = System.Drawing.Color.White
        Me.ReferenceBWlabel.Appearance.Options.UseBackColor = True
        Me.ReferenceBWlabel.Appearance.Options.UseFont = True
        Me.ReferenceBWlabel.Appearance.Options.UseForeColor = True
        Me.ReferenceBWlabel.Appearance.Options.UseTextOptions = True
        Me.ReferenceBWlabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ReferenceBWlabel.Location = New System.Drawing.Point(3, 295)
        Me.ReferenceBWlabel.MaximumSize = New System.Drawing.Size(130, 18)
        Me.ReferenceBWlabel.MinimumSize = New System.Drawing.Size(134, 18)
        Me.ReferenceBWlabel.Name = "ReferenceBWlabel"
        Me.ReferenceBWlabel.Size = New System.Drawing.Size(134, 18)
        Me.ReferenceBWlabel.StyleController = Me.LayoutControl1
        Me.ReferenceBWlabel.TabIndex = 42
        Me.ReferenceBWlabel.Text = "Io REFERENCE BW"
        '
        'CDFButton
        '
        Me.CDFButton.AllowFocus = False
        Me.CDFButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.CDFButton.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.CDFButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDFButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CDFButton.Appearance.Options.UseBackColor = True
        Me.CDFButton.Appearance.Options.UseBorderColor = True
        Me.CDFButton.Appearance.Options.UseFont = True
        Me.CDFButton.Appearance.Options.UseForeColor = True
        Me.CDFButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CDFButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CDFButton.AppearanceHovered.Options.UseBackColor = True
        Me.CDFButton.AppearanceHovered.Options.UseForeColor = True
        Me.CDFButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDFButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CDFButton.ImageOptions.Image = CType(resources.GetObject("CDFButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CDFButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CDFButton.Location = New System.Drawing.Point(957, 163)
        Me.CDFButton.MaximumSize = New System.Drawing.Size(1, 1)
        Me.CDFButton.MinimumSize = New System.Drawing.Size(102, 40)
        Me.CDFButton.Name = "CDFButton"
        Me.CDFButton.Size = New System.Drawing.Size(102, 40)
        Me.CDFButton.StyleController = Me.LayoutControl1
        Me.CDFButton.TabIndex = 12
        Me.CDFButton.Text = "Export CDF to .CSV"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Location = New System.Drawing.Point(957, 211)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(84, 0)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(102, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(102, 12)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "RESOLUTION"
        '
        'ResolutionExport
        '
        Me.ResolutionExport.Location = New System.Drawing.Point(957, 227)
        Me.ResolutionExport.MaximumSize = New System.Drawing.Size(84, 0)
        Me.ResolutionExport.MinimumSize = New System.Drawing.Size(102, 0)
        Me.ResolutionExport.Name = "ResolutionExport"
        Me.ResolutionExport.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ResolutionExport.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ResolutionExport.Properties.Appearance.Options.UseBackColor = True
        Me.ResolutionExport.Properties.Appearance.Options.UseBorderColor = True
        Me.ResolutionExport.Properties.Appearance.Options.UseTextOptions = True
        Me.ResolutionExport.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ResolutionExport.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ResolutionExport.Size = New System.Drawing.Size(102, 20)
        Me.ResolutionExport.StyleController = Me.LayoutControl1
        Me.ResolutionExport.TabIndex = 15
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Location = New System.Drawing.Point(957, 255)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(84, 12)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(102, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(102, 12)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 42
        Me.LabelControl3.Text = "Io REF. BW"
        '
        'CaNIColorPick
        '
        Me.CaNIColorPick.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CaNIColorPick.EditValue = System.Drawing.Color.Empty
        Me.CaNIColorPick.Location = New System.Drawing.Point(85, 205)
        Me.CaNIColorPick.MaximumSize = New System.Drawing.Size(50, 26)
        Me.CaNIColorPick.MinimumSize = New System.Drawing.Size(40, 26)
        Me.CaNIColorPick.Name = "CaNIColorPick"
        Me.CaNIColorPick.Properties.AllowFocused = False
        Me.CaNIColorPick.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CaNIColorPick.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CaNIColorPick.Properties.Appearance.Options.UseBorderColor = True
        Me.CaNIColorPick.Properties.Appearance.Options.UseForeColor = True
        Me.CaNIColorPick.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.CaNIColorPick.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.CaNIColorPick.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.CaNIColorPick.Size = New System.Drawing.Size(50, 26)
        Me.CaNIColorPick.StyleController = Me.LayoutControl1
        Me.CaNIColorPick.TabIndex = 44
        '
        'EsNoIoColorPick
        '
        Me.EsNoIoColorPick.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EsNoIoColorPick.EditValue = System.Drawing.Color.Empty
        Me.EsNoIoColorPick.Location = New System.Drawing.Point(85, 175)
        Me.EsNoIoColorPick.MaximumSize = New System.Drawing.Size(50, 26)
        Me.EsNoIoColorPick.MinimumSize = New System.Drawing.Size(40, 26)
        Me.EsNoIoColorPick.Name = "EsNoIoColorPick"
        Me.EsNoIoColorPick.Properties.AllowFocused = False
        Me.EsNoIoColorPick.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EsNoIoColorPick.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.EsNoIoColorPick.Properties.Appearance.Options.UseBorderColor = True
        Me.EsNoIoColorPick.Properties.Appearance.Options.UseForeColor = True
        Me.EsNoIoColorPick.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.EsNoIoColorPick.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject5.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject5.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.Options.UseBackColor = True
        SerializableAppearanceObject5.Options.UseBorderColor = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        Me.EsNoIoColorPick.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.EsNoIoColorPick.Size = New System.Drawing.Size(50, 26)
        Me.EsNoIoColorPick.StyleController = Me.LayoutControl1
        Me.EsNoIoColorPick.TabIndex = 44
        '
        'CIColorPick
        '
        Me.CIColorPick.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CIColorPick.EditValue = System.Drawing.Color.Empty
        Me.CIColorPick.Location = New System.Drawing.Point(85, 145)
        Me.CIColorPick.MaximumSize = New System.Drawing.Size(50, 26)
        Me.CIColorPick.MinimumSize = New System.Drawing.Size(40, 26)
        Me.CIColorPick.Name = "CIColorPick"
        Me.CIColorPick.Properties.AllowFocused = False
        Me.CIColorPick.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CIColorPick.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CIColorPick.Properties.Appearance.Options.UseBorderColor = True
        Me.CIColorPick.Properties.Appearance.Options.UseForeColor = True
        Me.CIColorPick.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.CIColorPick.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject9.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject9.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject9.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject9.Options.UseBackColor = True
        SerializableAppearanceObject9.Options.UseBorderColor = True
        SerializableAppearanceObject9.Options.UseForeColor = True
        Me.CIColorPick.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.CIColorPick.Size = New System.Drawing.Size(50, 26)
        Me.CIColorPick.StyleController = Me.LayoutControl1
        Me.CIColorPick.TabIndex = 44
        '
        'NoIoColorPick
        '
        Me.NoIoColorPick.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NoIoColorPick.EditValue = System.Drawing.Color.Empty
        Me.NoIoColorPick.Location = New System.Drawing.Point(85, 115)
        Me.NoIoColorPick.MaximumSize = New System.Drawing.Size(50, 26)
        Me.NoIoColorPick.MinimumSize = New System.Drawing.Size(40, 26)
        Me.NoIoColorPick.Name = "NoIoColorPick"
        Me.NoIoColorPick.Properties.AllowFocused = False
        Me.NoIoColorPick.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.NoIoColorPick.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.NoIoColorPick.Properties.Appearance.Options.UseBorderColor = True
        Me.NoIoColorPick.Properties.Appearance.Options.UseForeColor = True
        Me.NoIoColorPick.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.NoIoColorPick.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject13.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject13.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject13.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject13.Options.UseBackColor = True
        SerializableAppearanceObject13.Options.UseBorderColor = True
        SerializableAppearanceObject13.Options.UseForeColor = True
        Me.NoIoColorPick.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.NoIoColorPick.Size = New System.Drawing.Size(50, 26)
        Me.NoIoColorPick.StyleController = Me.LayoutControl1
        Me.NoIoColorPick.TabIndex = 44
        '
        'ExportTS
        '
        Me.ExportTS.AllowFocus = False
        Me.ExportTS.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ExportTS.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.ExportTS.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportTS.Appearance.ForeColor = System.Drawing.Color.White
        Me.ExportTS.Appearance.Options.UseBackColor = True
        Me.ExportTS.Appearance.Options.UseBorderColor = True
        Me.ExportTS.Appearance.Options.UseFont = True
        Me.ExportTS.Appearance.Options.UseForeColor = True
        Me.ExportTS.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ExportTS.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ExportTS.AppearanceHovered.Options.UseBackColor = True
        Me.ExportTS.AppearanceHovered.Options.UseForeColor = True
        Me.ExportTS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExportTS.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ExportTS.ImageOptions.Image = CType(resources.GetObject("ExportTS.ImageOptions.Image"), System.Drawing.Image)
        Me.ExportTS.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.ExportTS.Location = New System.Drawing.Point(957, 359)
        Me.ExportTS.MaximumSize = New System.Drawing.Size(1, 1)
        Me.ExportTS.MinimumSize = New System.Drawing.Size(102, 40)
        Me.ExportTS.Name = "ExportTS"
        Me.ExportTS.Size = New System.Drawing.Size(102, 40)
        Me.ExportTS.StyleController = Me.LayoutControl1
        Me.ExportTS.TabIndex = 12
        Me.ExportTS.Text = "Export CDF to .CSV"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.Location = New System.Drawing.Point(957, 144)
        Me.LabelControl6.MaximumSize = New System.Drawing.Size(84, 0)
        Me.LabelControl6.MinimumSize = New System.Drawing.Size(102, 15)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(102, 15)
        Me.LabelControl6.StyleController = Me.LayoutControl1
        Me.LabelControl6.TabIndex = 46
        Me.LabelControl6.Text = "CDF"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.Location = New System.Drawing.Point(957, 340)
        Me.LabelControl7.MaximumSize = New System.Drawing.Size(84, 0)
        Me.LabelControl7.MinimumSize = New System.Drawing.Size(102, 15)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(102, 15)
        Me.LabelControl7.StyleController = Me.LayoutControl1
        Me.LabelControl7.TabIndex = 46
        Me.LabelControl7.Text = "TIME SERIES"
        '
        'Values
        '
        Me.Values.AllowFocus = False
        Me.Values.Appearance.BackColor = System.Drawing.Color.White
        Me.Values.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Values.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Values.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Values.Appearance.Options.UseBackColor = True
        Me.Values.Appearance.Options.UseBorderColor = True
        Me.Values.Appearance.Options.UseFont = True
        Me.Values.Appearance.Options.UseForeColor = True
        Me.Values.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Values.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Values.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Values.AppearanceHovered.Options.UseBackColor = True
        Me.Values.AppearanceHovered.Options.UseBorderColor = True
        Me.Values.AppearanceHovered.Options.UseForeColor = True
        Me.Values.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Values.Location = New System.Drawing.Point(150, 447)
        Me.Values.MaximumSize = New System.Drawing.Size(100, 25)
        Me.Values.MinimumSize = New System.Drawing.Size(100, 40)
        Me.Values.Name = "Values"
        Me.Values.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.Values.Size = New System.Drawing.Size(100, 40)
        Me.Values.StyleController = Me.LayoutControl1
        Me.Values.TabIndex = 45
        Me.Values.Text = "TIME SERIES"
        '
        'CDF
        '
        Me.CDF.AllowFocus = False
        Me.CDF.Appearance.BackColor = System.Drawing.Color.White
        Me.CDF.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CDF.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CDF.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CDF.Appearance.Options.UseBackColor = True
        Me.CDF.Appearance.Options.UseBorderColor = True
        Me.CDF.Appearance.Options.UseFont = True
        Me.CDF.Appearance.Options.UseForeColor = True
        Me.CDF.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.CDF.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CDF.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CDF.AppearanceHovered.Options.UseBackColor = True
        Me.CDF.AppearanceHovered.Options.UseBorderColor = True
        Me.CDF.AppearanceHovered.Options.UseForeColor = True
        Me.CDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDF.Location = New System.Drawing.Point(253, 447)
        Me.CDF.MaximumSize = New System.Drawing.Size(100, 25)
        Me.CDF.MinimumSize = New System.Drawing.Size(100, 40)
        Me.CDF.Name = "CDF"
        Me.CDF.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.CDF.Size = New System.Drawing.Size(100, 40)
        Me.CDF.StyleController = Me.LayoutControl1
        Me.CDF.TabIndex = 45
        Me.CDF.Text = "CDF"
        '
        'Histogram
        '
        Me.Histogram.AllowFocus = False
        Me.Histogram.Appearance.BackColor = System.Drawing.Color.White
        Me.Histogram.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Histogram.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Histogram.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Histogram.Appearance.Options.UseBackColor = True
        Me.Histogram.Appearance.Options.UseBorderColor = True
        Me.Histogram.Appearance.Options.UseFont = True
        Me.Histogram.Appearance.Options.UseForeColor = True
        Me.Histogram.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Histogram.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Histogram.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Histogram.AppearanceHovered.Options.UseBackColor = True
        Me.Histogram.AppearanceHovered.Options.UseBorderColor = True
        Me.Histogram.AppearanceHovered.Options.UseForeColor = True
        Me.Histogram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Histogram.Location = New System.Drawing.Point(357, 447)
        Me.Histogram.MaximumSize = New System.Drawing.Size(100, 25)
        Me.Histogram.MinimumSize = New System.Drawing.Size(100, 40)
        Me.Histogram.Name = "Histogram"
        Me.Histogram.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.Histogram.Size = New System.Drawing.Size(100, 40)
        Me.Histogram.StyleController = Me.LayoutControl1
        Me.Histogram.TabIndex = 45
        Me.Histogram.Text = "HISTOGRAM"
        '
        'AbsoluteBtn
        '
        Me.AbsoluteBtn.AllowFocus = False
        Me.AbsoluteBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.AbsoluteBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AbsoluteBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AbsoluteBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.AbsoluteBtn.Appearance.Options.UseBackColor = True
        Me.AbsoluteBtn.Appearance.Options.UseBorderColor = True
        Me.AbsoluteBtn.Appearance.Options.UseFont = True
        Me.AbsoluteBtn.Appearance.Options.UseForeColor = True
        Me.AbsoluteBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.AbsoluteBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.AbsoluteBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AbsoluteBtn.AppearanceHovered.Options.UseBackColor = True
        Me.AbsoluteBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.AbsoluteBtn.AppearanceHovered.Options.UseForeColor = True
        Me.AbsoluteBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AbsoluteBtn.Location = New System.Drawing.Point(5, 235)
        Me.AbsoluteBtn.MaximumSize = New System.Drawing.Size(64, 24)
        Me.AbsoluteBtn.MinimumSize = New System.Drawing.Size(130, 24)
        Me.AbsoluteBtn.Name = "AbsoluteBtn"
        Me.AbsoluteBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.AbsoluteBtn.Size = New System.Drawing.Size(130, 24)
        Me.AbsoluteBtn.StyleController = Me.LayoutControl1
        Me.AbsoluteBtn.TabIndex = 45
        Me.AbsoluteBtn.Text = "ABSOLUTE"
        '
        'MarginBtn
        '
        Me.MarginBtn.AllowFocus = False
        Me.MarginBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.MarginBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MarginBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MarginBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.MarginBtn.Appearance.Options.UseBackColor = True
        Me.MarginBtn.Appearance.Options.UseBorderColor = True
        Me.MarginBtn.Appearance.Options.UseFont = True
        Me.MarginBtn.Appearance.Options.UseForeColor = True
        Me.MarginBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.MarginBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.MarginBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.MarginBtn.AppearanceHovered.Options.UseBackColor = True
        Me.MarginBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.MarginBtn.AppearanceHovered.Options.UseForeColor = True
        Me.MarginBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MarginBtn.Location = New System.Drawing.Point(5, 263)
        Me.MarginBtn.MaximumSize = New System.Drawing.Size(64, 24)
        Me.MarginBtn.MinimumSize = New System.Drawing.Size(130, 24)
        Me.MarginBtn.Name = "MarginBtn"
        Me.MarginBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.MarginBtn.Size = New System.Drawing.Size(130, 24)
        Me.MarginBtn.StyleController = Me.LayoutControl1
        Me.MarginBtn.TabIndex = 45
        Me.MarginBtn.Text = "MARGIN"
        '
        'CaNIBtn
        '
        Me.CaNIBtn.AllowFocus = False
        Me.CaNIBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.CaNIBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CaNIBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CaNIBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CaNIBtn.Appearance.Options.UseBackColor = True
        Me.CaNIBtn.Appearance.Options.UseBorderColor = True
        Me.CaNIBtn.Appearance.Options.UseFont = True
        Me.CaNIBtn.Appearance.Options.UseForeColor = True
        Me.CaNIBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.CaNIBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CaNIBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CaNIBtn.AppearanceHovered.Options.UseBackColor = True
        Me.CaNIBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.CaNIBtn.AppearanceHovered.Options.UseForeColor = True
        Me.CaNIBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CaNIBtn.Location = New System.Drawing.Point(5, 205)
        Me.CaNIBtn.MaximumSize = New System.Drawing.Size(78, 26)
        Me.CaNIBtn.MinimumSize = New System.Drawing.Size(78, 26)
        Me.CaNIBtn.Name = "CaNIBtn"
        Me.CaNIBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.CaNIBtn.Size = New System.Drawing.Size(78, 26)
        Me.CaNIBtn.StyleController = Me.LayoutControl1
        Me.CaNIBtn.TabIndex = 45
        Me.CaNIBtn.Text = "Ca/(N+I)"
        '
        'EsNoIoBtn
        '
        Me.EsNoIoBtn.AllowFocus = False
        Me.EsNoIoBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.EsNoIoBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EsNoIoBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.EsNoIoBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.EsNoIoBtn.Appearance.Options.UseBackColor = True
        Me.EsNoIoBtn.Appearance.Options.UseBorderColor = True
        Me.EsNoIoBtn.Appearance.Options.UseFont = True
        Me.EsNoIoBtn.Appearance.Options.UseForeColor = True
        Me.EsNoIoBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.EsNoIoBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.EsNoIoBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.EsNoIoBtn.AppearanceHovered.Options.UseBackColor = True
        Me.EsNoIoBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.EsNoIoBtn.AppearanceHovered.Options.UseForeColor = True
        Me.EsNoIoBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EsNoIoBtn.Location = New System.Drawing.Point(5, 175)
        Me.EsNoIoBtn.MaximumSize = New System.Drawing.Size(78, 26)
        Me.EsNoIoBtn.MinimumSize = New System.Drawing.Size(78, 26)
        Me.EsNoIoBtn.Name = "EsNoIoBtn"
        Me.EsNoIoBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.EsNoIoBtn.Size = New System.Drawing.Size(78, 26)
        Me.EsNoIoBtn.StyleController = Me.LayoutControl1
        Me.EsNoIoBtn.TabIndex = 45
        Me.EsNoIoBtn.Text = "Es/(No+Io)"
        '
        'CIBtn
        '
        Me.CIBtn.AllowFocus = False
        Me.CIBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.CIBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CIBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CIBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CIBtn.Appearance.Options.UseBackColor = True
        Me.CIBtn.Appearance.Options.UseBorderColor = True
        Me.CIBtn.Appearance.Options.UseFont = True
        Me.CIBtn.Appearance.Options.UseForeColor = True
        Me.CIBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.CIBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CIBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CIBtn.AppearanceHovered.Options.UseBackColor = True
        Me.CIBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.CIBtn.AppearanceHovered.Options.UseForeColor = True
        Me.CIBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CIBtn.Location = New System.Drawing.Point(5, 145)
        Me.CIBtn.MaximumSize = New System.Drawing.Size(78, 26)
        Me.CIBtn.MinimumSize = New System.Drawing.Size(78, 26)
        Me.CIBtn.Name = "CIBtn"
        Me.CIBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.CIBtn.Size = New System.Drawing.Size(78, 26)
        Me.CIBtn.StyleController = Me.LayoutControl1
        Me.CIBtn.TabIndex = 45
        Me.CIBtn.Text = "C/I"
        '
        'NoIoBtn
        '
        Me.NoIoBtn.AllowFocus = False
        Me.NoIoBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.NoIoBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.NoIoBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NoIoBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.NoIoBtn.Appearance.Options.UseBackColor = True
        Me.NoIoBtn.Appearance.Options.UseBorderColor = True
        Me.NoIoBtn.Appearance.Options.UseFont = True
        Me.NoIoBtn.Appearance.Options.UseForeColor = True
        Me.NoIoBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.NoIoBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.NoIoBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.NoIoBtn.AppearanceHovered.Options.UseBackColor = True
        Me.NoIoBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.NoIoBtn.AppearanceHovered.Options.UseForeColor = True
        Me.NoIoBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NoIoBtn.Location = New System.Drawing.Point(5, 115)
        Me.NoIoBtn.MaximumSize = New System.Drawing.Size(78, 26)
        Me.NoIoBtn.MinimumSize = New System.Drawing.Size(78, 26)
        Me.NoIoBtn.Name = "NoIoBtn"
        Me.NoIoBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.NoIoBtn.Size = New System.Drawing.Size(78, 26)
        Me.NoIoBtn.StyleController = Me.LayoutControl1
        Me.NoIoBtn.TabIndex = 45
        Me.NoIoBtn.Text = "No/Io"
        '
        'IoBtn
        '
        Me.IoBtn.AllowFocus = False
        Me.IoBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.IoBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.IoBtn.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.IoBtn.Appearance.Options.UseBackColor = True
        Me.IoBtn.Appearance.Options.UseBorderColor = True
        Me.IoBtn.Appearance.Options.UseFont = True
        Me.IoBtn.Appearance.Options.UseForeColor = True
        Me.IoBtn.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.IoBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.IoBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.IoBtn.AppearanceHovered.Options.UseBackColor = True
        Me.IoBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.IoBtn.AppearanceHovered.Options.UseForeColor = True
        Me.IoBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IoBtn.Location = New System.Drawing.Point(5, 85)
        Me.IoBtn.MaximumSize = New System.Drawing.Size(78, 26)
        Me.IoBtn.MinimumSize = New System.Drawing.Size(78, 26)
        Me.IoBtn.Name = "IoBtn"
        Me.IoBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.IoBtn.Size = New System.Drawing.Size(78, 26)
        Me.IoBtn.StyleController = Me.LayoutControl1
        Me.IoBtn.TabIndex = 45
        Me.IoBtn.Text = "Io"
        '
        'X1
        '
        Me.X1.Location = New System.Drawing.Point(5, 465)
        Me.X1.MaximumSize = New System.Drawing.Size(70, 20)
        Me.X1.MinimumSize = New System.Drawing.Size(58, 20)
        Me.X1.Name = "X1"
        Me.X1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.X1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X1.Properties.Appearance.Options.UseBackColor = True
        Me.X1.Properties.Appearance.Options.UseBorderColor = True
        Me.X1.Properties.Appearance.Options.UseTextOptions = True
        Me.X1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.X1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X1.Size = New System.Drawing.Size(64, 20)
        Me.X1.StyleController = Me.LayoutControl1
        Me.X1.TabIndex = 15
        '
        'X2
        '
        Me.X2.Location = New System.Drawing.Point(5, 487)
        Me.X2.MaximumSize = New System.Drawing.Size(70, 20)
        Me.X2.MinimumSize = New System.Drawing.Size(58, 20)
    End Sub
End Class
