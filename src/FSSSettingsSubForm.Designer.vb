<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSSSettingsSubForm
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
        Me.FDP = New DevExpress.XtraEditors.CheckButton()
        Me.CenterFrequency = New DevExpress.XtraEditors.TextEdit()
        Me.BW = New DevExpress.XtraEditors.TextEdit()
        Me.DataLoopDeg = New DevExpress.XtraEditors.TextEdit()
        Me.Elevation = New DevExpress.XtraEditors.TextEdit()
        Me.Azimuth = New DevExpress.XtraEditors.TextEdit()
        Me.FDPStep = New DevExpress.XtraEditors.TextEdit()
        Me.AzimuthStart = New DevExpress.XtraEditors.TextEdit()
        Me.AzimuthEnd = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGRadar = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCICenterFrequency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITechDeg = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAzimuth = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGFDP = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIFDPStep = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAzimuthStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAzimuthEnd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CenterFrequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataLoopDeg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Elevation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Azimuth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FDPStep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AzimuthStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AzimuthEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGRadar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICenterFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITechDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAzimuth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGFDP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFDPStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAzimuthStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAzimuthEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.FDP)
        Me.LayoutControl1.Controls.Add(Me.CenterFrequency)
        Me.LayoutControl1.Controls.Add(Me.BW)
        Me.LayoutControl1.Controls.Add(Me.DataLoopDeg)
        Me.LayoutControl1.Controls.Add(Me.Elevation)
        Me.LayoutControl1.Controls.Add(Me.Azimuth)
        Me.LayoutControl1.Controls.Add(Me.FDPStep)
        Me.LayoutControl1.Controls.Add(Me.AzimuthStart)
        Me.LayoutControl1.Controls.Add(Me.AzimuthEnd)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(198, 125, 650, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'FDP
        '
        Me.FDP.AllowFocus = False
        Me.FDP.Appearance.BackColor = System.Drawing.Color.White
        Me.FDP.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.FDP.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.FDP.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.FDP.Appearance.Options.UseBackColor = True
        Me.FDP.Appearance.Options.UseBorderColor = True
        Me.FDP.Appearance.Options.UseFont = True
        Me.FDP.Appearance.Options.UseForeColor = True
        Me.FDP.AppearancePressed.BackColor = System.Drawing.Color.ForestGreen
        Me.FDP.AppearancePressed.BorderColor = System.Drawing.Color.SlateGray
        Me.FDP.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.FDP.AppearancePressed.Options.UseBackColor = True
        Me.FDP.AppearancePressed.Options.UseBorderColor = True
        Me.FDP.AppearancePressed.Options.UseForeColor = True
        Me.FDP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FDP.Location = New System.Drawing.Point(184, 20)
        Me.FDP.MaximumSize = New System.Drawing.Size(296, 1)
        Me.FDP.MinimumSize = New System.Drawing.Size(302, 14)
        Me.FDP.Name = "FDP"
        Me.FDP.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.FDP.Size = New System.Drawing.Size(302, 14)
        Me.FDP.StyleController = Me.LayoutControl1
        Me.FDP.TabIndex = 20
        Me.FDP.Text = "FDP"
        '
        'CenterFrequency
        '
        Me.CenterFrequency.Location = New System.Drawing.Point(5, 102)
        Me.CenterFrequency.Name = "CenterFrequency"
        Me.CenterFrequency.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CenterFrequency.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CenterFrequency.Properties.Appearance.Options.UseBackColor = True
        Me.CenterFrequency.Properties.Appearance.Options.UseBorderColor = True
        Me.CenterFrequency.Properties.Appearance.Options.UseTextOptions = True
        Me.CenterFrequency.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CenterFrequency.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CenterFrequency.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.CenterFrequency.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CenterFrequency.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.CenterFrequency.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CenterFrequency.Size = New System.Drawing.Size(157, 20)
        Me.CenterFrequency.StyleController = Me.LayoutControl1
        Me.CenterFrequency.TabIndex = 8
        '
        'BW
        '
        Me.BW.Location = New System.Drawing.Point(166, 102)
        Me.BW.Name = "BW"
        Me.BW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.BW.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.BW.Properties.Appearance.Options.UseBackColor = True
        Me.BW.Properties.Appearance.Options.UseBorderColor = True
        Me.BW.Properties.Appearance.Options.UseTextOptions = True
        Me.BW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BW.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BW.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.BW.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.BW.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.BW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BW.Size = New System.Drawing.Size(158, 20)
        Me.BW.StyleController = Me.LayoutControl1
        Me.BW.TabIndex = 8
        '
        'DataLoopDeg
        '
        Me.DataLoopDeg.Location = New System.Drawing.Point(328, 102)
        Me.DataLoopDeg.Name = "DataLoopDeg"
        Me.DataLoopDeg.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.DataLoopDeg.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.DataLoopDeg.Properties.Appearance.Options.UseBackColor = True
        Me.DataLoopDeg.Properties.Appearance.Options.UseBorderColor = True
        Me.DataLoopDeg.Properties.Appearance.Options.UseTextOptions = True
        Me.DataLoopDeg.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DataLoopDeg.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataLoopDeg.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.DataLoopDeg.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DataLoopDeg.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.DataLoopDeg.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DataLoopDeg.Size = New System.Drawing.Size(157, 20)
        Me.DataLoopDeg.StyleController = Me.LayoutControl1
        Me.DataLoopDeg.TabIndex = 7
        '
        'Elevation
        '
        Me.Elevation.Location = New System.Drawing.Point(5, 59)
        Me.Elevation.MinimumSize = New System.Drawing.Size(84, 0)
        Me.Elevation.Name = "Elevation"
        Me.Elevation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Elevation.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Elevation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Elevation.Properties.Appearance.Options.UseBackColor = True
        Me.Elevation.Properties.Appearance.Options.UseBorderColor = True
        Me.Elevation.Properties.Appearance.Options.UseTextOptions = True
        Me.Elevation.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Elevation.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Elevation.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Elevation.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Elevation.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Elevation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Elevation.Size = New System.Drawing.Size(84, 20)
        Me.Elevation.StyleController = Me.LayoutControl1
        Me.Elevation.TabIndex = 19
        '
        'Azimuth
        '
        Me.Azimuth.Location = New System.Drawing.Point(93, 59)
        Me.Azimuth.MinimumSize = New System.Drawing.Size(84, 0)
        Me.Azimuth.Name = "Azimuth"
        Me.Azimuth.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Azimuth.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Azimuth.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Azimuth.Properties.Appearance.Options.UseBackColor = True
        Me.Azimuth.Properties.Appearance.Options.UseBorderColor = True
        Me.Azimuth.Properties.Appearance.Options.UseTextOptions = True
        Me.Azimuth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Azimuth.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Azimuth.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Azimuth.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Azimuth.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Azimuth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Azimuth.Size = New System.Drawing.Size(84, 20)
        Me.Azimuth.StyleController = Me.LayoutControl1
        Me.Azimuth.TabIndex = 19
        '
        'FDPStep
        '
        Me.FDPStep.Location = New System.Drawing.Point(187, 57)
        Me.FDPStep.MaximumSize = New System.Drawing.Size(80, 0)
        Me.FDPStep.MinimumSize = New System.Drawing.Size(80, 0)
        Me.FDPStep.Name = "FDPStep"
        Me.FDPStep.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.FDPStep.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.FDPStep.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.FDPStep.Properties.Appearance.Options.UseBackColor = True
        Me.FDPStep.Properties.Appearance.Options.UseBorderColor = True
        Me.FDPStep.Properties.Appearance.Options.UseTextOptions = True
        Me.FDPStep.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.FDPStep.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FDPStep.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.FDPStep.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.FDPStep.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.FDPStep.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.FDPStep.Size = New System.Drawing.Size(80, 20)
        Me.FDPStep.StyleController = Me.LayoutControl1
        Me.FDPStep.TabIndex = 19
        '
        'AzimuthStart
        '
        Me.AzimuthStart.Location = New System.Drawing.Point(271, 57)
        Me.AzimuthStart.MaximumSize = New System.Drawing.Size(80, 0)
        Me.AzimuthStart.MinimumSize = New System.Drawing.Size(104, 0)
        Me.AzimuthStart.Name = "AzimuthStart"
        Me.AzimuthStart.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.AzimuthStart.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.AzimuthStart.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AzimuthStart.Properties.Appearance.Options.UseBackColor = True
        Me.AzimuthStart.Properties.Appearance.Options.UseBorderColor = True
        Me.AzimuthStart.Properties.Appearance.Options.UseTextOptions = True
        Me.AzimuthStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AzimuthStart.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AzimuthStart.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.AzimuthStart.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.AzimuthStart.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.AzimuthStart.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AzimuthStart.Size = New System.Drawing.Size(104, 20)
        Me.AzimuthStart.StyleController = Me.LayoutControl1
        Me.AzimuthStart.TabIndex = 19
        '
        'AzimuthEnd
        '
        Me.AzimuthEnd.Location = New System.Drawing.Point(379, 57)
        Me.AzimuthEnd.MaximumSize = New System.Drawing.Size(80, 0)
        Me.AzimuthEnd.MinimumSize = New System.Drawing.Size(104, 0)
        Me.AzimuthEnd.Name = "AzimuthEnd"
        Me.AzimuthEnd.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.AzimuthEnd.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.AzimuthEnd.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AzimuthEnd.Properties.Appearance.Options.UseBackColor = True
        Me.AzimuthEnd.Properties.Appearance.Options.UseBorderColor = True
        Me.AzimuthEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.AzimuthEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AzimuthEnd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AzimuthEnd.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.AzimuthEnd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.AzimuthEnd.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.AzimuthEnd.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AzimuthEnd.Size = New System.Drawing.Size(104, 20)
        Me.AzimuthEnd.StyleController = Me.LayoutControl1
        Me.AzimuthEnd.TabIndex = 19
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
        Me.LayoutControlGroup1.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGRadar})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGRadar
        '
        Me.LCGRadar.CustomizationFormText = "Carrier Recovery Loop"
        Me.LCGRadar.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCICenterFrequency, Me.LCIBW, Me.LCITechDeg, Me.LCIElevation, Me.LCIAzimuth, Me.EmptySpaceItem1, Me.LayoutControlItem1, Me.LCGFDP, Me.EmptySpaceItem3, Me.EmptySpaceItem2})
        Me.LCGRadar.Location = New System.Drawing.Point(0, 0)
        Me.LCGRadar.Name = "LCGRadar"
        Me.LCGRadar.OptionsItemText.TextToControlDistance = 5
        Me.LCGRadar.OptionsTableLayoutItem.RowIndex = 1
        Me.LCGRadar.Size = New System.Drawing.Size(490, 127)
        Me.LCGRadar.Text = "Station Settings"
        '
        'LCICenterFrequency
        '
        Me.LCICenterFrequency.Control = Me.CenterFrequency
        Me.LCICenterFrequency.CustomizationFormText = "BW [kHz]"
        Me.LCICenterFrequency.Location = New System.Drawing.Point(0, 62)
        Me.LCICenterFrequency.Name = "LCICenterFrequency"
        Me.LCICenterFrequency.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICenterFrequency.Size = New System.Drawing.Size(161, 42)
        Me.LCICenterFrequency.Text = "Center Frequency [GHz]"
        Me.LCICenterFrequency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICenterFrequency.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCIBW
        '
        Me.LCIBW.Control = Me.BW
        Me.LCIBW.CustomizationFormText = "BW [kHz]"
        Me.LCIBW.Location = New System.Drawing.Point(161, 62)
        Me.LCIBW.Name = "LCIBW"
        Me.LCIBW.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIBW.Size = New System.Drawing.Size(162, 42)
        Me.LCIBW.Text = "Bandwidth [kHz]"
        Me.LCIBW.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIBW.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCITechDeg
        '
        Me.LCITechDeg.Control = Me.DataLoopDeg
        Me.LCITechDeg.CustomizationFormText = "Tech. Deg. [dB]"
        Me.LCITechDeg.Location = New System.Drawing.Point(323, 62)
        Me.LCITechDeg.Name = "LCITechDeg"
        Me.LCITechDeg.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCITechDeg.Size = New System.Drawing.Size(161, 42)
        Me.LCITechDeg.Text = "Technological Loss [dB]"
        Me.LCITechDeg.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCITechDeg.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCIElevation
        '
        Me.LCIElevation.Control = Me.Elevation
        Me.LCIElevation.CustomizationFormText = "Minimum Elevation [deg]"
        Me.LCIElevation.Location = New System.Drawing.Point(0, 19)
        Me.LCIElevation.MaxSize = New System.Drawing.Size(88, 0)
        Me.LCIElevation.MinSize = New System.Drawing.Size(88, 42)
        Me.LCIElevation.Name = "LCIElevation"
        Me.LCIElevation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 3)
        Me.LCIElevation.Size = New System.Drawing.Size(88, 42)
        Me.LCIElevation.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIElevation.Text = "Elevation [deg]"
        Me.LCIElevation.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIElevation.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCIAzimuth
        '
        Me.LCIAzimuth.Control = Me.Azimuth
        Me.LCIAzimuth.CustomizationFormText = "Minimum Elevation [deg]"
        Me.LCIAzimuth.Location = New System.Drawing.Point(88, 19)
        Me.LCIAzimuth.MaxSize = New System.Drawing.Size(88, 0)
        Me.LCIAzimuth.MinSize = New System.Drawing.Size(88, 42)
        Me.LCIAzimuth.Name = "LCIAzimuth"
        Me.LCIAzimuth.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 3)
        Me.LCIAzimuth.Size = New System.Drawing.Size(88, 42)
        Me.LCIAzimuth.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAzimuth.Text = "Azimuth [deg]"
        Me.LCIAzimuth.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAzimuth.TextSize = New System.Drawing.Size(117, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 61)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 1)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(484, 1)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.FDP
        Me.LayoutControlItem1.Location = New System.Drawing.Point(180, 0)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(34, 15)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 0, 1)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(304, 15)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCGFDP
        '
        Me.LCGFDP.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIFDPStep, Me.LCIAzimuthStart, Me.LCIAzimuthEnd})
        Me.LCGFDP.Location = New System.Drawing.Point(180, 15)
        Me.LCGFDP.Name = "LCGFDP"
        Me.LCGFDP.OptionsItemText.TextToControlDistance = 5
        Me.LCGFDP.Size = New System.Drawing.Size(304, 46)
        Me.LCGFDP.Spacing = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LCGFDP.TextVisible = False
        '
        'LCIFDPStep
        '
        Me.LCIFDPStep.Control = Me.FDPStep
        Me.LCIFDPStep.CustomizationFormText = "Minimum Elevation [deg]"
        Me.LCIFDPStep.Location = New System.Drawing.Point(0, 0)
        Me.LCIFDPStep.MinSize = New System.Drawing.Size(84, 42)
        Me.LCIFDPStep.Name = "LCIFDPStep"
        Me.LCIFDPStep.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIFDPStep.Size = New System.Drawing.Size(84, 42)
        Me.LCIFDPStep.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIFDPStep.Text = "FDP Step"
        Me.LCIFDPStep.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIFDPStep.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCIAzimuthStart
        '
        Me.LCIAzimuthStart.Control = Me.AzimuthStart
        Me.LCIAzimuthStart.CustomizationFormText = "Minimum Elevation [deg]"
        Me.LCIAzimuthStart.Location = New System.Drawing.Point(84, 0)
        Me.LCIAzimuthStart.MaxSize = New System.Drawing.Size(108, 0)
        Me.LCIAzimuthStart.MinSize = New System.Drawing.Size(108, 42)
        Me.LCIAzimuthStart.Name = "LCIAzimuthStart"
        Me.LCIAzimuthStart.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAzimuthStart.Size = New System.Drawing.Size(108, 42)
        Me.LCIAzimuthStart.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAzimuthStart.Text = "Azimuth Start [deg]"
        Me.LCIAzimuthStart.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAzimuthStart.TextSize = New System.Drawing.Size(117, 13)
        '
        'LCIAzimuthEnd
        '
        Me.LCIAzimuthEnd.Control = Me.AzimuthEnd
        Me.LCIAzimuthEnd.CustomizationFormText = "Minimum Elevation [deg]"
        Me.LCIAzimuthEnd.Location = New System.Drawing.Point(192, 0)
        Me.LCIAzimuthEnd.MaxSize = New System.Drawing.Size(108, 0)
        Me.LCIAzimuthEnd.MinSize = New System.Drawing.Size(108, 42)
        Me.LCIAzimuthEnd.Name = "LCIAzimuthEnd"
        Me.LCIAzimuthEnd.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAzimuthEnd.Size = New System.Drawing.Size(108, 42)
        Me.LCIAzimuthEnd.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAzimuthEnd.Text = "Azimuth End [deg]"
        Me.LCIAzimuthEnd.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAzimuthEnd.TextSize = New System.Drawing.Size(117, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(10, 2)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(176, 19)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(176, 0)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(4, 61)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(4, 61)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(4, 61)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'FSSsystemSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 127)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "FSSsystemSubForm"
        Me.Text = "FSSsystemSubForm"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CenterFrequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLoopDeg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Elevation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Azimuth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FDPStep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AzimuthStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AzimuthEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGRadar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICenterFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITechDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAzimuth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGFDP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFDPStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAzimuthStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAzimuthEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CenterFrequency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataLoopDeg As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Elevation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGRadar As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCICenterFrequency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIBW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITechDeg As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIElevation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Azimuth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIAzimuth As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FDP As DevExpress.XtraEditors.CheckButton
    Friend WithEvents FDPStep As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AzimuthStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AzimuthEnd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGFDP As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIFDPStep As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAzimuthStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAzimuthEnd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
End Class
