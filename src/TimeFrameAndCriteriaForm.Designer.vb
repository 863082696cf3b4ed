<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimeFrameAndCriteriaForm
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
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TimeFrameAndCriteriaForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.AdditionalCriterion = New DevExpress.XtraEditors.CheckButton()
        Me.IoProbability2 = New DevExpress.XtraEditors.TextEdit()
        Me.Io2 = New DevExpress.XtraEditors.TextEdit()
        Me.Criterion2 = New DevExpress.XtraEditors.TextEdit()
        Me.OKbutton = New DevExpress.XtraEditors.SimpleButton()
        Me.TimeStep = New DevExpress.XtraEditors.TextEdit()
        Me.SimDuration = New DevExpress.XtraEditors.TextEdit()
        Me.EpochTime = New DevExpress.XtraEditors.TextEdit()
        Me.EpochDate = New DevExpress.XtraEditors.DateEdit()
        Me.LoadDateAndTime = New DevExpress.XtraEditors.SimpleButton()
        Me.NoIo = New DevExpress.XtraEditors.TextEdit()
        Me.CI = New DevExpress.XtraEditors.TextEdit()
        Me.Io1 = New DevExpress.XtraEditors.TextEdit()
        Me.RefBW = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.EsNoIo = New DevExpress.XtraEditors.TextEdit()
        Me.CaNI = New DevExpress.XtraEditors.TextEdit()
        Me.IoProbability = New DevExpress.XtraEditors.TextEdit()
        Me.Criterion1 = New DevExpress.XtraEditors.TextEdit()
        Me.IFICProtBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCISatDB2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITimeFrame = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIStep = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDuration = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGetDateTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGInterfPars = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SpaceRight = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIN0I0 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCII0 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRefBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIESN0I0 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICANI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIP3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCII5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIIFICBtn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGIoCriteria = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIP2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIo2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCII = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.IoProbability2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Io2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Criterion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimDuration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoIo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Io1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RefBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EsNoIo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaNI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IoProbability.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Criterion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITimeFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGetDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGInterfPars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpaceRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIN0I0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRefBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIESN0I0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICANI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIFICBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGIoCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCII, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.AdditionalCriterion)
        Me.LayoutControl1.Controls.Add(Me.IoProbability2)
        Me.LayoutControl1.Controls.Add(Me.Io2)
        Me.LayoutControl1.Controls.Add(Me.Criterion2)
        Me.LayoutControl1.Controls.Add(Me.OKbutton)
        Me.LayoutControl1.Controls.Add(Me.TimeStep)
        Me.LayoutControl1.Controls.Add(Me.SimDuration)
        Me.LayoutControl1.Controls.Add(Me.EpochTime)
        Me.LayoutControl1.Controls.Add(Me.EpochDate)
        Me.LayoutControl1.Controls.Add(Me.LoadDateAndTime)
        Me.LayoutControl1.Controls.Add(Me.NoIo)
        Me.LayoutControl1.Controls.Add(Me.CI)
        Me.LayoutControl1.Controls.Add(Me.Io1)
        Me.LayoutControl1.Controls.Add(Me.RefBW)
        Me.LayoutControl1.Controls.Add(Me.EsNoIo)
        Me.LayoutControl1.Controls.Add(Me.CaNI)
        Me.LayoutControl1.Controls.Add(Me.IoProbability)
        Me.LayoutControl1.Controls.Add(Me.Criterion1)
        Me.LayoutControl1.Controls.Add(Me.IFICProtBtn)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(990, 202, 650, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(506, 299)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'AdditionalCriterion
        '
        Me.AdditionalCriterion.Appearance.BackColor = System.Drawing.Color.White
        Me.AdditionalCriterion.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AdditionalCriterion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AdditionalCriterion.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.AdditionalCriterion.Appearance.Options.UseBackColor = True
        Me.AdditionalCriterion.Appearance.Options.UseBorderColor = True
        Me.AdditionalCriterion.Appearance.Options.UseFont = True
        Me.AdditionalCriterion.Appearance.Options.UseForeColor = True
        Me.AdditionalCriterion.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.AdditionalCriterion.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.AdditionalCriterion.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AdditionalCriterion.AppearanceHovered.Options.UseBackColor = True
        Me.AdditionalCriterion.AppearanceHovered.Options.UseBorderColor = True
        Me.AdditionalCriterion.AppearanceHovered.Options.UseForeColor = True
        Me.AdditionalCriterion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AdditionalCriterion.Location = New System.Drawing.Point(5, 187)
        Me.AdditionalCriterion.MaximumSize = New System.Drawing.Size(496, 22)
        Me.AdditionalCriterion.MinimumSize = New System.Drawing.Size(371, 22)
        Me.AdditionalCriterion.Name = "AdditionalCriterion"
        Me.AdditionalCriterion.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdditionalCriterion.Size = New System.Drawing.Size(371, 22)
        Me.AdditionalCriterion.StyleController = Me.LayoutControl1
        Me.AdditionalCriterion.TabIndex = 47
        Me.AdditionalCriterion.Text = "ADDITIONAL INTERFERENCE DENSITY CRITERION"
        '
        'IoProbability2
        '
        Me.IoProbability2.EditValue = CType(-190.0!, Single)
        Me.IoProbability2.Location = New System.Drawing.Point(130, 228)
        Me.IoProbability2.MaximumSize = New System.Drawing.Size(121, 20)
        Me.IoProbability2.MinimumSize = New System.Drawing.Size(121, 20)
        Me.IoProbability2.Name = "IoProbability2"
        Me.IoProbability2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IoProbability2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoProbability2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IoProbability2.Properties.Appearance.Options.UseBackColor = True
        Me.IoProbability2.Properties.Appearance.Options.UseBorderColor = True
        Me.IoProbability2.Properties.Appearance.Options.UseForeColor = True
        Me.IoProbability2.Properties.Appearance.Options.UseTextOptions = True
        Me.IoProbability2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IoProbability2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.IoProbability2.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.LightGray
        Me.IoProbability2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.IoProbability2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.IoProbability2.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.IoProbability2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.IoProbability2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IoProbability2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.IoProbability2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.IoProbability2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.IoProbability2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.IoProbability2.Size = New System.Drawing.Size(121, 20)
        Me.IoProbability2.StyleController = Me.LayoutControl1
        Me.IoProbability2.TabIndex = 20
        '
        'Io2
        '
        Me.Io2.EditValue = CType(-190.0!, Single)
        Me.Io2.Location = New System.Drawing.Point(5, 228)
        Me.Io2.MaximumSize = New System.Drawing.Size(121, 20)
        Me.Io2.MinimumSize = New System.Drawing.Size(121, 20)
        Me.Io2.Name = "Io2"
        Me.Io2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Io2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Io2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Io2.Properties.Appearance.Options.UseBackColor = True
        Me.Io2.Properties.Appearance.Options.UseBorderColor = True
        Me.Io2.Properties.Appearance.Options.UseForeColor = True
        Me.Io2.Properties.Appearance.Options.UseTextOptions = True
        Me.Io2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Io2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Io2.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.LightGray
        Me.Io2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.Io2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Io2.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Io2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Io2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Io2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.Io2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Io2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Io2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Io2.Size = New System.Drawing.Size(121, 20)
        Me.Io2.StyleController = Me.LayoutControl1
        Me.Io2.TabIndex = 20
        '
        'Criterion2
        '
        Me.Criterion2.EditValue = CType(-190.0!, Single)
        Me.Criterion2.Location = New System.Drawing.Point(255, 228)
        Me.Criterion2.MaximumSize = New System.Drawing.Size(121, 20)
        Me.Criterion2.MinimumSize = New System.Drawing.Size(121, 20)
        Me.Criterion2.Name = "Criterion2"
        Me.Criterion2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Criterion2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Criterion2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Criterion2.Properties.Appearance.Options.UseBackColor = True
        Me.Criterion2.Properties.Appearance.Options.UseBorderColor = True
        Me.Criterion2.Properties.Appearance.Options.UseForeColor = True
        Me.Criterion2.Properties.Appearance.Options.UseTextOptions = True
        Me.Criterion2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Criterion2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Criterion2.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.LightGray
        Me.Criterion2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.Criterion2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Criterion2.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Criterion2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Criterion2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Criterion2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.Criterion2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Criterion2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Criterion2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Criterion2.Size = New System.Drawing.Size(121, 20)
        Me.Criterion2.StyleController = Me.LayoutControl1
        Me.Criterion2.TabIndex = 20
        '
        'OKbutton
        '
        Me.OKbutton.AllowFocus = False
        Me.OKbutton.Appearance.BackColor = System.Drawing.Color.White
        Me.OKbutton.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.OKbutton.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.OKbutton.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.OKbutton.Appearance.Options.UseBackColor = True
        Me.OKbutton.Appearance.Options.UseBorderColor = True
        Me.OKbutton.Appearance.Options.UseFont = True
        Me.OKbutton.Appearance.Options.UseForeColor = True
        Me.OKbutton.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.OKbutton.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.OKbutton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.OKbutton.AppearanceHovered.Options.UseBackColor = True
        Me.OKbutton.AppearanceHovered.Options.UseBorderColor = True
        Me.OKbutton.AppearanceHovered.Options.UseForeColor = True
        Me.OKbutton.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.OKbutton.AppearancePressed.Options.UseBorderColor = True
        Me.OKbutton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OKbutton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.OKbutton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.OKbutton.Location = New System.Drawing.Point(2, 255)
        Me.OKbutton.MaximumSize = New System.Drawing.Size(20, 40)
        Me.OKbutton.MinimumSize = New System.Drawing.Size(502, 40)
        Me.OKbutton.Name = "OKbutton"
        Me.OKbutton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.OKbutton.Size = New System.Drawing.Size(502, 40)
        Me.OKbutton.StyleController = Me.LayoutControl1
        Me.OKbutton.TabIndex = 40
        Me.OKbutton.Text = "OK"
        Me.OKbutton.ToolTip = "Open Satellite DB management window"
        '
        'TimeStep
        '
        Me.TimeStep.EditValue = CType(10, Short)
        Me.TimeStep.Location = New System.Drawing.Point(380, 40)
        Me.TimeStep.MaximumSize = New System.Drawing.Size(120, 20)
        Me.TimeStep.MinimumSize = New System.Drawing.Size(121, 20)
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
        Me.TimeStep.Size = New System.Drawing.Size(121, 20)
        Me.TimeStep.StyleController = Me.LayoutControl1
        Me.TimeStep.TabIndex = 10
        '
        'SimDuration
        '
        Me.SimDuration.EditValue = CType(365, Short)
        Me.SimDuration.Location = New System.Drawing.Point(255, 40)
        Me.SimDuration.MaximumSize = New System.Drawing.Size(120, 20)
        Me.SimDuration.MinimumSize = New System.Drawing.Size(121, 20)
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
        Me.SimDuration.Size = New System.Drawing.Size(121, 20)
        Me.SimDuration.StyleController = Me.LayoutControl1
        Me.SimDuration.TabIndex = 7
        '
        'EpochTime
        '
        Me.EpochTime.Location = New System.Drawing.Point(130, 40)
        Me.EpochTime.MaximumSize = New System.Drawing.Size(121, 20)
        Me.EpochTime.MinimumSize = New System.Drawing.Size(121, 20)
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
        Me.EpochTime.Size = New System.Drawing.Size(121, 20)
        Me.EpochTime.StyleController = Me.LayoutControl1
        Me.EpochTime.TabIndex = 29
        '
        'EpochDate
        '
        Me.EpochDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EpochDate.EditValue = Nothing
        Me.EpochDate.Location = New System.Drawing.Point(5, 40)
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
        SerializableAppearanceObject17.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject17.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject17.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject17.Options.UseBackColor = True
        SerializableAppearanceObject17.Options.UseBorderColor = True
        SerializableAppearanceObject17.Options.UseForeColor = True
        Me.EpochDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.EpochDate.Properties.CalendarTimeProperties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.CalendarTimeProperties.Appearance.Options.UseBackColor = True
        SerializableAppearanceObject21.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject21.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject21.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject21.Options.UseBackColor = True
        SerializableAppearanceObject21.Options.UseBorderColor = True
        SerializableAppearanceObject21.Options.UseForeColor = True
        Me.EpochDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.EpochDate.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.EpochDate.Properties.HighlightHolidays = False
        Me.EpochDate.Properties.ShowMonthNavigationButtons = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Properties.ShowWeekNumbers = True
        Me.EpochDate.Properties.ShowYearNavigationButtons = DevExpress.Utils.DefaultBoolean.[False]
        Me.EpochDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.EpochDate.Size = New System.Drawing.Size(121, 20)
        Me.EpochDate.StyleController = Me.LayoutControl1
        Me.EpochDate.TabIndex = 32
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
        Me.LoadDateAndTime.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopRight
        Me.LoadDateAndTime.Location = New System.Drawing.Point(5, 61)
        Me.LoadDateAndTime.Name = "LoadDateAndTime"
        Me.LoadDateAndTime.Size = New System.Drawing.Size(246, 17)
        Me.LoadDateAndTime.StyleController = Me.LayoutControl1
        Me.LoadDateAndTime.TabIndex = 41
        Me.LoadDateAndTime.Text = "Get Date and Time"
        '
        'NoIo
        '
        Me.NoIo.EditValue = CType(11.4!, Single)
        Me.NoIo.Location = New System.Drawing.Point(5, 162)
        Me.NoIo.MaximumSize = New System.Drawing.Size(121, 0)
        Me.NoIo.MinimumSize = New System.Drawing.Size(121, 0)
        Me.NoIo.Name = "NoIo"
        Me.NoIo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NoIo.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.NoIo.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.NoIo.Properties.Appearance.Options.UseBackColor = True
        Me.NoIo.Properties.Appearance.Options.UseBorderColor = True
        Me.NoIo.Properties.Appearance.Options.UseForeColor = True
        Me.NoIo.Properties.Appearance.Options.UseTextOptions = True
        Me.NoIo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NoIo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NoIo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.NoIo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NoIo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.NoIo.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.NoIo.Properties.AppearanceReadOnly.BorderColor = System.Drawing.Color.Gainsboro
        Me.NoIo.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Gainsboro
        Me.NoIo.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.NoIo.Properties.AppearanceReadOnly.Options.UseBorderColor = True
        Me.NoIo.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.NoIo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.NoIo.Size = New System.Drawing.Size(121, 20)
        Me.NoIo.StyleController = Me.LayoutControl1
        Me.NoIo.TabIndex = 21
        '
        'CI
        '
        Me.CI.EditValue = CType(18.1!, Single)
        Me.CI.Location = New System.Drawing.Point(130, 162)
        Me.CI.MaximumSize = New System.Drawing.Size(121, 0)
        Me.CI.MinimumSize = New System.Drawing.Size(121, 0)
        Me.CI.Name = "CI"
        Me.CI.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CI.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CI.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CI.Properties.Appearance.Options.UseBackColor = True
        Me.CI.Properties.Appearance.Options.UseBorderColor = True
        Me.CI.Properties.Appearance.Options.UseForeColor = True
        Me.CI.Properties.Appearance.Options.UseTextOptions = True
        Me.CI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CI.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CI.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.CI.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CI.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.CI.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.CI.Properties.AppearanceReadOnly.BorderColor = System.Drawing.Color.Gainsboro
        Me.CI.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Gainsboro
        Me.CI.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.CI.Properties.AppearanceReadOnly.Options.UseBorderColor = True
        Me.CI.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.CI.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CI.Size = New System.Drawing.Size(121, 20)
        Me.CI.StyleController = Me.LayoutControl1
        Me.CI.TabIndex = 23
        '
        'Io1
        '
        Me.Io1.EditValue = CType(-190.0!, Single)
        Me.Io1.Location = New System.Drawing.Point(5, 120)
        Me.Io1.MaximumSize = New System.Drawing.Size(121, 0)
        Me.Io1.MinimumSize = New System.Drawing.Size(121, 0)
        Me.Io1.Name = "Io1"
        Me.Io1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Io1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Io1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Io1.Properties.Appearance.Options.UseBackColor = True
        Me.Io1.Properties.Appearance.Options.UseBorderColor = True
        Me.Io1.Properties.Appearance.Options.UseForeColor = True
        Me.Io1.Properties.Appearance.Options.UseTextOptions = True
        Me.Io1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Io1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Io1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.Io1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Io1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Io1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Io1.Size = New System.Drawing.Size(121, 20)
        Me.Io1.StyleController = Me.LayoutControl1
        Me.Io1.TabIndex = 20
        '
        'RefBW
        '
        Me.RefBW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RefBW.EditValue = "1 kHz"
        Me.RefBW.Location = New System.Drawing.Point(130, 120)
        Me.RefBW.MaximumSize = New System.Drawing.Size(121, 0)
        Me.RefBW.MinimumSize = New System.Drawing.Size(121, 0)
        Me.RefBW.Name = "RefBW"
        Me.RefBW.Properties.AllowFocused = False
        Me.RefBW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RefBW.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RefBW.Properties.Appearance.Options.UseBackColor = True
        Me.RefBW.Properties.Appearance.Options.UseBorderColor = True
        Me.RefBW.Properties.Appearance.Options.UseTextOptions = True
        Me.RefBW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RefBW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject13.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject13.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject13.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject13.Options.UseBackColor = True
        SerializableAppearanceObject13.Options.UseBorderColor = True
        SerializableAppearanceObject13.Options.UseForeColor = True
        Me.RefBW.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RefBW.Properties.DropDownRows = 6
        Me.RefBW.Properties.Items.AddRange(New Object() {"1 Hz", "1 kHz", "1 MHz", "10 MHz", "100 MHz"})
        Me.RefBW.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.RefBW.Size = New System.Drawing.Size(121, 20)
        Me.RefBW.StyleController = Me.LayoutControl1
        Me.RefBW.TabIndex = 46
        '
        'EsNoIo
        '
        Me.EsNoIo.EditValue = CType(6.4!, Single)
        Me.EsNoIo.Location = New System.Drawing.Point(255, 162)
        Me.EsNoIo.MaximumSize = New System.Drawing.Size(121, 0)
        Me.EsNoIo.MinimumSize = New System.Drawing.Size(121, 0)
        Me.EsNoIo.Name = "EsNoIo"
        Me.EsNoIo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EsNoIo.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EsNoIo.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.EsNoIo.Properties.Appearance.Options.UseBackColor = True
        Me.EsNoIo.Properties.Appearance.Options.UseBorderColor = True
        Me.EsNoIo.Properties.Appearance.Options.UseForeColor = True
        Me.EsNoIo.Properties.Appearance.Options.UseTextOptions = True
        Me.EsNoIo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EsNoIo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EsNoIo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.EsNoIo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EsNoIo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.EsNoIo.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.EsNoIo.Properties.AppearanceReadOnly.BorderColor = System.Drawing.Color.Gainsboro
        Me.EsNoIo.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Gainsboro
        Me.EsNoIo.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.EsNoIo.Properties.AppearanceReadOnly.Options.UseBorderColor = True
        Me.EsNoIo.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.EsNoIo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.EsNoIo.Size = New System.Drawing.Size(121, 20)
        Me.EsNoIo.StyleController = Me.LayoutControl1
        Me.EsNoIo.TabIndex = 24
        '
        'CaNI
        '
        Me.CaNI.EditValue = CType(17.0!, Single)
        Me.CaNI.Location = New System.Drawing.Point(380, 162)
        Me.CaNI.MaximumSize = New System.Drawing.Size(118, 0)
        Me.CaNI.MinimumSize = New System.Drawing.Size(121, 0)
        Me.CaNI.Name = "CaNI"
        Me.CaNI.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CaNI.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CaNI.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CaNI.Properties.Appearance.Options.UseBackColor = True
        Me.CaNI.Properties.Appearance.Options.UseBorderColor = True
        Me.CaNI.Properties.Appearance.Options.UseForeColor = True
        Me.CaNI.Properties.Appearance.Options.UseTextOptions = True
        Me.CaNI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CaNI.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CaNI.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.CaNI.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CaNI.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.CaNI.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.CaNI.Properties.AppearanceReadOnly.BorderColor = System.Drawing.Color.Gainsboro
        Me.CaNI.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Gainsboro
        Me.CaNI.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.CaNI.Properties.AppearanceReadOnly.Options.UseBorderColor = True
        Me.CaNI.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.CaNI.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CaNI.Size = New System.Drawing.Size(121, 20)
        Me.CaNI.StyleController = Me.LayoutControl1
        Me.CaNI.TabIndex = 22
        '
        'IoProbability
        '
        Me.IoProbability.EditValue = CType(-190.0!, Single)
        Me.IoProbability.Location = New System.Drawing.Point(255, 120)
        Me.IoProbability.MaximumSize = New System.Drawing.Size(121, 0)
        Me.IoProbability.MinimumSize = New System.Drawing.Size(121, 0)
        Me.IoProbability.Name = "IoProbability"
        Me.IoProbability.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IoProbability.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.IoProbability.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IoProbability.Properties.Appearance.Options.UseBackColor = True
        Me.IoProbability.Properties.Appearance.Options.UseBorderColor = True
        Me.IoProbability.Properties.Appearance.Options.UseForeColor = True
        Me.IoProbability.Properties.Appearance.Options.UseTextOptions = True
        Me.IoProbability.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IoProbability.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.IoProbability.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.IoProbability.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.IoProbability.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.IoProbability.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.IoProbability.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.IoProbability.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IoProbability.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.IoProbability.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.IoProbability.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.IoProbability.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.IoProbability.Size = New System.Drawing.Size(121, 20)
        Me.IoProbability.StyleController = Me.LayoutControl1
        Me.IoProbability.TabIndex = 20
        '
        'Criterion1
        '
        Me.Criterion1.EditValue = CType(-190.0!, Single)
        Me.Criterion1.Location = New System.Drawing.Point(380, 120)
        Me.Criterion1.MaximumSize = New System.Drawing.Size(121, 0)
        Me.Criterion1.MinimumSize = New System.Drawing.Size(121, 20)
        Me.Criterion1.Name = "Criterion1"
        Me.Criterion1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Criterion1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Criterion1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Criterion1.Properties.Appearance.Options.UseBackColor = True
        Me.Criterion1.Properties.Appearance.Options.UseBorderColor = True
        Me.Criterion1.Properties.Appearance.Options.UseForeColor = True
        Me.Criterion1.Properties.Appearance.Options.UseTextOptions = True
        Me.Criterion1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Criterion1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Criterion1.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.Criterion1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.Criterion1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Criterion1.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Criterion1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Criterion1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Criterion1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.Criterion1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Criterion1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Criterion1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Criterion1.Size = New System.Drawing.Size(121, 20)
        Me.Criterion1.StyleController = Me.LayoutControl1
        Me.Criterion1.TabIndex = 20
        '
        'IFICProtBtn
        '
        Me.IFICProtBtn.AllowFocus = False
        Me.IFICProtBtn.Appearance.BackColor = System.Drawing.Color.White
        Me.IFICProtBtn.Appearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.IFICProtBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.IFICProtBtn.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.IFICProtBtn.Appearance.Options.UseBackColor = True
        Me.IFICProtBtn.Appearance.Options.UseBorderColor = True
        Me.IFICProtBtn.Appearance.Options.UseFont = True
        Me.IFICProtBtn.Appearance.Options.UseForeColor = True
        Me.IFICProtBtn.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.IFICProtBtn.AppearanceHovered.BorderColor = System.Drawing.Color.SteelBlue
        Me.IFICProtBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.IFICProtBtn.AppearanceHovered.Options.UseBackColor = True
        Me.IFICProtBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.IFICProtBtn.AppearanceHovered.Options.UseForeColor = True
        Me.IFICProtBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.IFICProtBtn.AppearancePressed.Options.UseBorderColor = True
        Me.IFICProtBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IFICProtBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.IFICProtBtn.ImageOptions.Image = CType(resources.GetObject("IFICProtBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.IFICProtBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.IFICProtBtn.Location = New System.Drawing.Point(380, 187)
        Me.IFICProtBtn.MaximumSize = New System.Drawing.Size(120, 10)
        Me.IFICProtBtn.MinimumSize = New System.Drawing.Size(120, 22)
        Me.IFICProtBtn.Name = "IFICProtBtn"
        Me.IFICProtBtn.Size = New System.Drawing.Size(120, 22)
        Me.IFICProtBtn.StyleController = Me.LayoutControl1
        Me.IFICProtBtn.TabIndex = 39
        Me.IFICProtBtn.Text = "IFIC"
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
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCISatDB2, Me.LCITimeFrame, Me.LCGInterfPars})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(506, 299)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCISatDB2
        '
        Me.LCISatDB2.Control = Me.OKbutton
        Me.LCISatDB2.CustomizationFormText = "LCISatDB"
        Me.LCISatDB2.Location = New System.Drawing.Point(0, 253)
        Me.LCISatDB2.Name = "LCISatDB2"
        Me.LCISatDB2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCISatDB2.Size = New System.Drawing.Size(506, 46)
        Me.LCISatDB2.Text = "LCISatDB"
        Me.LCISatDB2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB2.TextVisible = False
        '
        'LCITimeFrame
        '
        Me.LCITimeFrame.CustomizationFormText = "Simulation Setup"
        Me.LCITimeFrame.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIStep, Me.LCIDuration, Me.LCIEpochTime, Me.LCIEpochDate, Me.LCIGetDateTime})
        Me.LCITimeFrame.Location = New System.Drawing.Point(0, 0)
        Me.LCITimeFrame.Name = "LCITimeFrame"
        Me.LCITimeFrame.OptionsItemText.TextToControlDistance = 2
        Me.LCITimeFrame.Size = New System.Drawing.Size(506, 83)
        Me.LCITimeFrame.Text = "Simulation Setup"
        '
        'LCIStep
        '
        Me.LCIStep.Control = Me.TimeStep
        Me.LCIStep.CustomizationFormText = "Step [s]"
        Me.LCIStep.Location = New System.Drawing.Point(375, 0)
        Me.LCIStep.MaxSize = New System.Drawing.Size(125, 45)
        Me.LCIStep.MinSize = New System.Drawing.Size(125, 45)
        Me.LCIStep.Name = "LCIStep"
        Me.LCIStep.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LCIStep.Size = New System.Drawing.Size(125, 60)
        Me.LCIStep.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIStep.Text = "Step [s]"
        Me.LCIStep.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIStep.TextSize = New System.Drawing.Size(103, 13)
        '
        'LCIDuration
        '
        Me.LCIDuration.Control = Me.SimDuration
        Me.LCIDuration.CustomizationFormText = "Duration [days]"
        Me.LCIDuration.Location = New System.Drawing.Point(250, 0)
        Me.LCIDuration.MaxSize = New System.Drawing.Size(125, 45)
        Me.LCIDuration.MinSize = New System.Drawing.Size(125, 45)
        Me.LCIDuration.Name = "LCIDuration"
        Me.LCIDuration.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LCIDuration.Size = New System.Drawing.Size(125, 60)
        Me.LCIDuration.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDuration.Text = "Duration [days]"
        Me.LCIDuration.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDuration.TextSize = New System.Drawing.Size(103, 13)
        '
        'LCIEpochTime
        '
        Me.LCIEpochTime.Control = Me.EpochTime
        Me.LCIEpochTime.CustomizationFormText = "True Anomaly"
        Me.LCIEpochTime.Location = New System.Drawing.Point(125, 0)
        Me.LCIEpochTime.MaxSize = New System.Drawing.Size(125, 0)
        Me.LCIEpochTime.MinSize = New System.Drawing.Size(125, 41)
        Me.LCIEpochTime.Name = "LCIEpochTime"
        Me.LCIEpochTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 1)
        Me.LCIEpochTime.Size = New System.Drawing.Size(125, 41)
        Me.LCIEpochTime.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEpochTime.Text = "Epoch Time"
        Me.LCIEpochTime.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIEpochTime.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochTime.TextSize = New System.Drawing.Size(54, 13)
        Me.LCIEpochTime.TextToControlDistance = 2
        '
        'LCIEpochDate
        '
        Me.LCIEpochDate.Control = Me.EpochDate
        Me.LCIEpochDate.CustomizationFormText = "Epoch Date"
        Me.LCIEpochDate.Location = New System.Drawing.Point(0, 0)
        Me.LCIEpochDate.MaxSize = New System.Drawing.Size(125, 0)
        Me.LCIEpochDate.MinSize = New System.Drawing.Size(125, 41)
        Me.LCIEpochDate.Name = "LCIEpochDate"
        Me.LCIEpochDate.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 1)
        Me.LCIEpochDate.Size = New System.Drawing.Size(125, 41)
        Me.LCIEpochDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEpochDate.Text = "Epoch Date"
        Me.LCIEpochDate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochDate.TextSize = New System.Drawing.Size(103, 13)
        '
        'LCIGetDateTime
        '
        Me.LCIGetDateTime.Control = Me.LoadDateAndTime
        Me.LCIGetDateTime.CustomizationFormText = "LCIGetDateTime"
        Me.LCIGetDateTime.Location = New System.Drawing.Point(0, 41)
        Me.LCIGetDateTime.Name = "LCIGetDateTime"
        Me.LCIGetDateTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 2)
        Me.LCIGetDateTime.Size = New System.Drawing.Size(250, 19)
        Me.LCIGetDateTime.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIGetDateTime.TextVisible = False
        '
        'LCGInterfPars
        '
        Me.LCGInterfPars.AllowBorderColorBlending = True
        Me.LCGInterfPars.CaptionImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGInterfPars.CustomizationFormText = "Interference Threshold"
        Me.LCGInterfPars.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SpaceRight, Me.LCIN0I0, Me.LCICI, Me.LCII0, Me.LCIRefBW, Me.LCIESN0I0, Me.LCICANI, Me.LCIP3, Me.LCII5, Me.EmptySpaceItem2, Me.LCIIFICBtn, Me.LayoutControlItem1, Me.LCGIoCriteria})
        Me.LCGInterfPars.Location = New System.Drawing.Point(0, 83)
        Me.LCGInterfPars.Name = "LCGInterfPars"
        Me.LCGInterfPars.OptionsItemText.TextToControlDistance = 2
        Me.LCGInterfPars.Size = New System.Drawing.Size(506, 170)
        Me.LCGInterfPars.Text = "Interference Threshold"
        '
        'SpaceRight
        '
        Me.SpaceRight.AllowHotTrack = False
        Me.SpaceRight.CustomizationFormText = "SpaceRight"
        Me.SpaceRight.Location = New System.Drawing.Point(499, 0)
        Me.SpaceRight.MinSize = New System.Drawing.Size(1, 30)
        Me.SpaceRight.Name = "SpaceRight"
        Me.SpaceRight.Size = New System.Drawing.Size(1, 108)
        Me.SpaceRight.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SpaceRight.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIN0I0
        '
        Me.LCIN0I0.Control = Me.NoIo
        Me.LCIN0I0.CustomizationFormText = "No/Io [dB]"
        Me.LCIN0I0.Location = New System.Drawing.Point(0, 42)
        Me.LCIN0I0.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCIN0I0.MinSize = New System.Drawing.Size(125, 39)
        Me.LCIN0I0.Name = "LCIN0I0"
        Me.LCIN0I0.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIN0I0.Size = New System.Drawing.Size(125, 39)
        Me.LCIN0I0.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIN0I0.Text = "No/Io [dB]"
        Me.LCIN0I0.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIN0I0.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIN0I0.TextSize = New System.Drawing.Size(50, 13)
        Me.LCIN0I0.TextToControlDistance = 2
        '
        'LCICI
        '
        Me.LCICI.Control = Me.CI
        Me.LCICI.CustomizationFormText = "C/I [dB]"
        Me.LCICI.Location = New System.Drawing.Point(125, 42)
        Me.LCICI.MaxSize = New System.Drawing.Size(125, 0)
        Me.LCICI.MinSize = New System.Drawing.Size(125, 39)
        Me.LCICI.Name = "LCICI"
        Me.LCICI.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICI.Size = New System.Drawing.Size(125, 39)
        Me.LCICI.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICI.Text = "C/I [dB]"
        Me.LCICI.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCICI.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICI.TextSize = New System.Drawing.Size(38, 13)
        Me.LCICI.TextToControlDistance = 2
        '
        'LCII0
        '
        Me.LCII0.Control = Me.Io1
        Me.LCII0.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCII0.Location = New System.Drawing.Point(0, 0)
        Me.LCII0.MaxSize = New System.Drawing.Size(125, 42)
        Me.LCII0.MinSize = New System.Drawing.Size(125, 42)
        Me.LCII0.Name = "LCII0"
        Me.LCII0.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCII0.Size = New System.Drawing.Size(125, 42)
        Me.LCII0.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCII0.Text = "Io [dBW/kHz]"
        Me.LCII0.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCII0.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCII0.TextSize = New System.Drawing.Size(64, 13)
        Me.LCII0.TextToControlDistance = 2
        '
        'LCIRefBW
        '
        Me.LCIRefBW.Control = Me.RefBW
        Me.LCIRefBW.CustomizationFormText = "Reference Bandwidth"
        Me.LCIRefBW.Location = New System.Drawing.Point(125, 0)
        Me.LCIRefBW.MaxSize = New System.Drawing.Size(125, 42)
        Me.LCIRefBW.MinSize = New System.Drawing.Size(125, 42)
        Me.LCIRefBW.Name = "LCIRefBW"
        Me.LCIRefBW.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 5)
        Me.LCIRefBW.Size = New System.Drawing.Size(125, 42)
        Me.LCIRefBW.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIRefBW.Text = "Reference Bandwidth"
        Me.LCIRefBW.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIRefBW.TextSize = New System.Drawing.Size(103, 13)
        '
        'LCIESN0I0
        '
        Me.LCIESN0I0.Control = Me.EsNoIo
        Me.LCIESN0I0.CustomizationFormText = "Es/(Io+No) [dB]"
        Me.LCIESN0I0.Location = New System.Drawing.Point(250, 42)
        Me.LCIESN0I0.MaxSize = New System.Drawing.Size(125, 0)
        Me.LCIESN0I0.MinSize = New System.Drawing.Size(125, 39)
        Me.LCIESN0I0.Name = "LCIESN0I0"
        Me.LCIESN0I0.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIESN0I0.Size = New System.Drawing.Size(125, 39)
        Me.LCIESN0I0.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIESN0I0.Text = "Es/(Io+No) [dB]"
        Me.LCIESN0I0.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIESN0I0.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIESN0I0.TextSize = New System.Drawing.Size(77, 13)
        Me.LCIESN0I0.TextToControlDistance = 2
        '
        'LCICANI
        '
        Me.LCICANI.Control = Me.CaNI
        Me.LCICANI.CustomizationFormText = "Ca/(N+I) [dB]"
        Me.LCICANI.Location = New System.Drawing.Point(375, 42)
        Me.LCICANI.MaxSize = New System.Drawing.Size(123, 0)
        Me.LCICANI.MinSize = New System.Drawing.Size(123, 39)
        Me.LCICANI.Name = "LCICANI"
        Me.LCICANI.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 2, 2)
        Me.LCICANI.Size = New System.Drawing.Size(124, 39)
        Me.LCICANI.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICANI.Text = "Ca/(N+I) [dB]"
        Me.LCICANI.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCICANI.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICANI.TextSize = New System.Drawing.Size(67, 13)
        Me.LCICANI.TextToControlDistance = 2
        '
        'LCIP3
        '
        Me.LCIP3.Control = Me.IoProbability
        Me.LCIP3.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCIP3.Location = New System.Drawing.Point(250, 0)
        Me.LCIP3.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCIP3.MinSize = New System.Drawing.Size(125, 39)
        Me.LCIP3.Name = "LCIP3"
        Me.LCIP3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIP3.Size = New System.Drawing.Size(125, 42)
        Me.LCIP3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIP3.Text = "Probability [%]"
        Me.LCIP3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIP3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIP3.TextSize = New System.Drawing.Size(72, 13)
        Me.LCIP3.TextToControlDistance = 2
        '
        'LCII5
        '
        Me.LCII5.Control = Me.Criterion1
        Me.LCII5.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCII5.Location = New System.Drawing.Point(375, 0)
        Me.LCII5.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCII5.MinSize = New System.Drawing.Size(124, 39)
        Me.LCII5.Name = "LCII5"
        Me.LCII5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCII5.Size = New System.Drawing.Size(124, 42)
        Me.LCII5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCII5.Text = "Criterion name"
        Me.LCII5.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCII5.TextSize = New System.Drawing.Size(103, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 81)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(110, 1)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(499, 1)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIIFICBtn
        '
        Me.LCIIFICBtn.Control = Me.IFICProtBtn
        Me.LCIIFICBtn.CustomizationFormText = "LCIESDB"
        Me.LCIIFICBtn.Location = New System.Drawing.Point(375, 82)
        Me.LCIIFICBtn.MaxSize = New System.Drawing.Size(500, 24)
        Me.LCIIFICBtn.MinSize = New System.Drawing.Size(124, 24)
        Me.LCIIFICBtn.Name = "LCIIFICBtn"
        Me.LCIIFICBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIIFICBtn.Size = New System.Drawing.Size(124, 26)
        Me.LCIIFICBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIIFICBtn.Text = "LCIESDB"
        Me.LCIIFICBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIIFICBtn.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.AdditionalCriterion
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 82)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCGIoCriteria
        '
        Me.LCGIoCriteria.CustomizationFormText = "LayoutControlGroup2"
        Me.LCGIoCriteria.GroupBordersVisible = False
        Me.LCGIoCriteria.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIP2, Me.LCIIo2, Me.LCII, Me.EmptySpaceItem1})
        Me.LCGIoCriteria.Location = New System.Drawing.Point(0, 108)
        Me.LCGIoCriteria.Name = "LCGIoCriteria"
        Me.LCGIoCriteria.OptionsItemText.TextToControlDistance = 2
        Me.LCGIoCriteria.Size = New System.Drawing.Size(500, 39)
        Me.LCGIoCriteria.Text = "Additional Interference Density Criteria"
        '
        'LCIP2
        '
        Me.LCIP2.Control = Me.IoProbability2
        Me.LCIP2.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCIP2.Location = New System.Drawing.Point(125, 0)
        Me.LCIP2.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCIP2.MinSize = New System.Drawing.Size(125, 39)
        Me.LCIP2.Name = "LCIP2"
        Me.LCIP2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIP2.Size = New System.Drawing.Size(125, 39)
        Me.LCIP2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIP2.Text = "Probability [%]"
        Me.LCIP2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIP2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIP2.TextSize = New System.Drawing.Size(72, 13)
        Me.LCIP2.TextToControlDistance = 2
        '
        'LCIIo2
        '
        Me.LCIIo2.Control = Me.Io2
        Me.LCIIo2.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCIIo2.Location = New System.Drawing.Point(0, 0)
        Me.LCIIo2.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCIIo2.MinSize = New System.Drawing.Size(125, 39)
        Me.LCIIo2.Name = "LCIIo2"
        Me.LCIIo2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIIo2.Size = New System.Drawing.Size(125, 39)
        Me.LCIIo2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIIo2.Text = "Io [dBW/kHz]"
        Me.LCIIo2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIIo2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIIo2.TextSize = New System.Drawing.Size(64, 13)
        Me.LCIIo2.TextToControlDistance = 2
        '
        'LCII
        '
        Me.LCII.Control = Me.Criterion2
        Me.LCII.CustomizationFormText = "Io [dBW/kHz]"
        Me.LCII.Location = New System.Drawing.Point(250, 0)
        Me.LCII.MaxSize = New System.Drawing.Size(125, 39)
        Me.LCII.MinSize = New System.Drawing.Size(125, 39)
        Me.LCII.Name = "LCII"
        Me.LCII.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCII.Size = New System.Drawing.Size(125, 39)
        Me.LCII.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCII.Text = "Additional criterion name"
        Me.LCII.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCII.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCII.TextSize = New System.Drawing.Size(118, 13)
        Me.LCII.TextToControlDistance = 2
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(375, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(125, 39)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'TimeFrameAndCriteriaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 299)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("TimeFrameAndCriteriaForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "TimeFrameAndCriteriaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "TIME FRAME AND INTERFERENCE CRITERIA"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.IoProbability2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Io2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Criterion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimDuration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoIo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Io1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RefBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EsNoIo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaNI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IoProbability.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Criterion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITimeFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGetDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGInterfPars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpaceRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIN0I0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRefBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIESN0I0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICANI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIFICBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGIoCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCII, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents IoProbability2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Io2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Criterion2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGIoCriteria As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents OKbutton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TimeStep As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimDuration As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EpochTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EpochDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LoadDateAndTime As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCITimeFrame As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIStep As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDuration As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEpochTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEpochDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGetDateTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NoIo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Io1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RefBW As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents EsNoIo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CaNI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGInterfPars As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SpaceRight As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIN0I0 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCII0 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRefBW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIESN0I0 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICANI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IoProbability As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Criterion1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIP3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCII5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IFICProtBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIIFICBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AdditionalCriterion As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIP2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIIo2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCII As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
