Partial Class SetupForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupForm))
        CType(Me.VRDataLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VRDataLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VRDataLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VRDataLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VRDataLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VRDataLoopBW.Size = New System.Drawing.Size(118, 18)
        Me.VRDataLoopBW.StyleController = Me.LayoutControlMain
        Me.VRDataLoopBW.TabIndex = 31
        '
        'VRNoiseTemperature
        '
        Me.VRNoiseTemperature.Enabled = False
        Me.VRNoiseTemperature.Location = New System.Drawing.Point(608, 143)
        Me.VRNoiseTemperature.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VRNoiseTemperature.Name = "VRNoiseTemperature"
        CType(Me.VRNoiseTemperature.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VRNoiseTemperature.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VRNoiseTemperature.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VRNoiseTemperature.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VRNoiseTemperature.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VRNoiseTemperature.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VRNoiseTemperature.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VRNoiseTemperature.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VRNoiseTemperature.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VRNoiseTemperature.Size = New System.Drawing.Size(129, 18)
        Me.VRNoiseTemperature.StyleController = Me.LayoutControlMain
        Me.VRNoiseTemperature.TabIndex = 30
        '
        'VRMaximumGain
        '
        Me.VRMaximumGain.Enabled = False
        Me.VRMaximumGain.Location = New System.Drawing.Point(629, 115)
        Me.VRMaximumGain.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VRMaximumGain.Name = "VRMaximumGain"
        CType(Me.VRMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VRMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VRMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VRMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VRMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VRMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VRMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VRMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VRMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VRMaximumGain.Size = New System.Drawing.Size(108, 18)
        Me.VRMaximumGain.StyleController = Me.LayoutControlMain
        Me.VRMaximumGain.TabIndex = 29
        '
        'VRAntenna
        '
        Me.VRAntenna.Enabled = False
        Me.VRAntenna.Location = New System.Drawing.Point(585, 87)
        Me.VRAntenna.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VRAntenna.Name = "VRAntenna"
        CType(Me.VRAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VRAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VRAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VRAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VRAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VRAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VRAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VRAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VRAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VRAntenna.Size = New System.Drawing.Size(152, 18)
        Me.VRAntenna.StyleController = Me.LayoutControlMain
        Me.VRAntenna.TabIndex = 28
        '
        'VRID
        '
        Me.VRID.Enabled = False
        Me.VRID.Location = New System.Drawing.Point(606, 59)
        Me.VRID.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VRID.Name = "VRID"
        CType(Me.VRID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VRID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VRID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VRID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VRID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VRID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VRID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VRID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VRID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VRID.Size = New System.Drawing.Size(131, 18)
        Me.VRID.StyleController = Me.LayoutControlMain
        Me.VRID.TabIndex = 27
        '
        'VRtype
        '
        Me.VRtype.Enabled = False
        Me.VRtype.Location = New System.Drawing.Point(586, 31)
        Me.VRtype.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VRtype.Name = "VRtype"
        CType(Me.VRtype.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VRtype.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VRtype.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VRtype.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VRtype.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VRtype.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VRtype.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VRtype.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VRtype.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VRtype.Size = New System.Drawing.Size(151, 18)
        Me.VRtype.StyleController = Me.LayoutControlMain
        Me.VRtype.TabIndex = 26
        '
        'VRCarrierLoopBW
        '
        Me.VRCarrierLoopBW.Enabled = False
        Me.VRCarrierLoopBW.Location = New System.Drawing.Point(629, 171)
        Me.VRCarrierLoopBW.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VRCarrierLoopBW.Name = "VRCarrierLoopBW"
        CType(Me.VRCarrierLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VRCarrierLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VRCarrierLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VRCarrierLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VRCarrierLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VRCarrierLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VRCarrierLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VRCarrierLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VRCarrierLoopBW.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VRCarrierLoopBW.Size = New System.Drawing.Size(108, 18)
        Me.VRCarrierLoopBW.StyleController = Me.LayoutControlMain
        Me.VRCarrierLoopBW.TabIndex = 25
        '
        'HomeEsNoIo
        '
        Me.HomeEsNoIo.EditValue = 6.4!
        Me.HomeEsNoIo.Location = New System.Drawing.Point(255, 258)
        Me.HomeEsNoIo.MaximumSize = New System.Drawing.Size(121, 0)
        Me.HomeEsNoIo.MinimumSize = New System.Drawing.Size(121, 0)
        Me.HomeEsNoIo.Name = "HomeEsNoIo"
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BackColor = System.Drawing.Color.White
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBackColor = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBorderColor = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseForeColor = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.ForeColor = System.Drawing.Color.Black
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseBackColor = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseForeColor = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.BackColor = System.Drawing.Color.White
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.BorderColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.ForeColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseBackColor = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseBorderColor = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseForeColor = True
        CType(Me.HomeEsNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.HomeEsNoIo.Size = New System.Drawing.Size(121, 20)
        Me.HomeEsNoIo.StyleController = Me.LayoutControlMain
        Me.HomeEsNoIo.TabIndex = 24
        '
        'HomeCI
        '
        Me.HomeCI.EditValue = 18.1!
        Me.HomeCI.Location = New System.Drawing.Point(130, 258)
        Me.HomeCI.MaximumSize = New System.Drawing.Size(121, 0)
        Me.HomeCI.MinimumSize = New System.Drawing.Size(121, 0)
        Me.HomeCI.Name = "HomeCI"
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BackColor = System.Drawing.Color.White
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBackColor = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBorderColor = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseForeColor = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.ForeColor = System.Drawing.Color.Black
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseBackColor = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseForeColor = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.BackColor = System.Drawing.Color.White
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.BorderColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.ForeColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseBackColor = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseBorderColor = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseForeColor = True
        CType(Me.HomeCI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.HomeCI.Size = New System.Drawing.Size(121, 20)
        Me.HomeCI.StyleController = Me.LayoutControlMain
        Me.HomeCI.TabIndex = 23
        '
        'HomeCaNI
        '
        Me.HomeCaNI.EditValue = 17.0!
        Me.HomeCaNI.Location = New System.Drawing.Point(380, 258)
        Me.HomeCaNI.MaximumSize = New System.Drawing.Size(118, 0)
        Me.HomeCaNI.MinimumSize = New System.Drawing.Size(121, 0)
        Me.HomeCaNI.Name = "HomeCaNI"
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BackColor = System.Drawing.Color.White
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBackColor = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBorderColor = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseForeColor = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.ForeColor = System.Drawing.Color.Black
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseBackColor = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseForeColor = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.BackColor = System.Drawing.Color.White
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.BorderColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.ForeColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseBackColor = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseBorderColor = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseForeColor = True
        CType(Me.HomeCaNI.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.HomeCaNI.Size = New System.Drawing.Size(121, 20)
        Me.HomeCaNI.StyleController = Me.LayoutControlMain
        Me.HomeCaNI.TabIndex = 22
        '
        'HomeNoIo
        '
        Me.HomeNoIo.EditValue = 11.4!
        Me.HomeNoIo.Location = New System.Drawing.Point(5, 258)
        Me.HomeNoIo.MaximumSize = New System.Drawing.Size(121, 0)
        Me.HomeNoIo.MinimumSize = New System.Drawing.Size(121, 0)
        Me.HomeNoIo.Name = "HomeNoIo"
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.ForeColor = System.Drawing.Color.Black
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseBackColor = True
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseForeColor = True
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.BackColor = System.Drawing.Color.White
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.BorderColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.ForeColor = System.Drawing.Color.Gainsboro
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseBackColor = True
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseBorderColor = True
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseForeColor = True
        CType(Me.HomeNoIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.HomeNoIo.Size = New System.Drawing.Size(121, 20)
        Me.HomeNoIo.StyleController = Me.LayoutControlMain
        Me.HomeNoIo.TabIndex = 21
        '
        'HomeIo
        '
        Me.HomeIo.EditValue = -190.0!
        Me.HomeIo.Location = New System.Drawing.Point(5, 219)
        Me.HomeIo.MaximumSize = New System.Drawing.Size(121, 0)
        Me.HomeIo.MinimumSize = New System.Drawing.Size(121, 0)
        Me.HomeIo.Name = "HomeIo"
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.ForeColor = System.Drawing.Color.Black
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseBackColor = True
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseForeColor = True
        CType(Me.HomeIo.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.HomeIo.Size = New System.Drawing.Size(121, 20)
        Me.HomeIo.StyleController = Me.LayoutControlMain
        Me.HomeIo.TabIndex = 20
        '
        'TimeStep
        '
        Me.TimeStep.EditValue = CType(10, Short)
        Me.TimeStep.Location = New System.Drawing.Point(380, 130)
        Me.TimeStep.MaximumSize = New System.Drawing.Size(120, 20)
        Me.TimeStep.MinimumSize = New System.Drawing.Size(121, 20)
        Me.TimeStep.Name = "TimeStep"
        CType(Me.TimeStep.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.TimeStep.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.TimeStep.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.TimeStep.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.TimeStep.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.TimeStep.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.TimeStep.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.TimeStep.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.TimeStep.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        CType(Me.TimeStep.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseBackColor = True
        CType(Me.TimeStep.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeStep.Size = New System.Drawing.Size(121, 20)
        Me.TimeStep.StyleController = Me.LayoutControlMain
        Me.TimeStep.TabIndex = 10
        '
        'SaveButton
        '
        Me.SaveButton.AllowFocus = False
        Me.SaveButton.Appearance.BackColor = System.Drawing.Color.White
        Me.SaveButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.SaveButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SaveButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.SaveButton.Appearance.Options.UseBackColor = True
        Me.SaveButton.Appearance.Options.UseBorderColor = True
        Me.SaveButton.Appearance.Options.UseFont = True
        Me.SaveButton.Appearance.Options.UseForeColor = True
        Me.SaveButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.SaveButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.SaveButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SaveButton.AppearanceHovered.Options.UseBackColor = True
        Me.SaveButton.AppearanceHovered.Options.UseBorderColor = True
        Me.SaveButton.AppearanceHovered.Options.UseForeColor = True
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SaveButton.ImageOptions.Image = CType(resources.GetObject("SaveButton.ImageOptions.Image"), System.Drawing.Image)
        Me.SaveButton.ImageOptions.ImageUri.Uri = "Save;Size32x32;GrayScaled"
        Me.SaveButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SaveButton.Location = New System.Drawing.Point(129, 26)
        Me.SaveButton.MaximumSize = New System.Drawing.Size(124, 24)
        Me.SaveButton.MinimumSize = New System.Drawing.Size(24, 24)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(123, 24)
        Me.SaveButton.StyleController = Me.LayoutControlMain
        Me.SaveButton.TabIndex = 9
        Me.SaveButton.Text = "Save"
        Me.SaveButton.ToolTip = "Save"
        '
        'LoadButton
        '
        Me.LoadButton.AllowFocus = False
        Me.LoadButton.Appearance.BackColor = System.Drawing.Color.White
        Me.LoadButton.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LoadButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LoadButton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LoadButton.Appearance.Options.UseBackColor = True
        Me.LoadButton.Appearance.Options.UseBorderColor = True
        Me.LoadButton.Appearance.Options.UseFont = True
        Me.LoadButton.Appearance.Options.UseForeColor = True
        Me.LoadButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LoadButton.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LoadButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.LoadButton.AppearanceHovered.Options.UseBackColor = True
        Me.LoadButton.AppearanceHovered.Options.UseBorderColor = True
        Me.LoadButton.AppearanceHovered.Options.UseForeColor = True
        Me.LoadButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LoadButton.ImageOptions.Image = CType(resources.GetObject("LoadButton.ImageOptions.Image"), System.Drawing.Image)
        Me.LoadButton.ImageOptions.ImageUri.Uri = "Open;Size32x32;GrayScaled"
        Me.LoadButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.LoadButton.Location = New System.Drawing.Point(5, 26)
        Me.LoadButton.MaximumSize = New System.Drawing.Size(123, 24)
        Me.LoadButton.MinimumSize = New System.Drawing.Size(24, 24)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(122, 24)
        Me.LoadButton.StyleController = Me.LayoutControlMain
        Me.LoadButton.TabIndex = 8
        Me.LoadButton.Text = "Load"
        Me.LoadButton.ToolTip = "Load setfile"
        '
        'SimDuration
        '
        Me.SimDuration.EditValue = CType(365, Short)
        Me.SimDuration.Location = New System.Drawing.Point(255, 130)
        Me.SimDuration.MaximumSize = New System.Drawing.Size(120, 20)
        Me.SimDuration.MinimumSize = New System.Drawing.Size(121, 20)
        Me.SimDuration.Name = "SimDuration"
        CType(Me.SimDuration.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.SimDuration.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.SimDuration.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.SimDuration.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.SimDuration.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.SimDuration.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.SimDuration.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.SimDuration.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.SimDuration.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        CType(Me.SimDuration.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseBackColor = True
        CType(Me.SimDuration.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimDuration.Size = New System.Drawing.Size(121, 20)
        Me.SimDuration.StyleController = Me.LayoutControlMain
        Me.SimDuration.TabIndex = 7
        '
        'VTCarrierFrequency
        '
        Me.VTCarrierFrequency.Enabled = False
        Me.VTCarrierFrequency.Location = New System.Drawing.Point(846, 171)
        Me.VTCarrierFrequency.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VTCarrierFrequency.Name = "VTCarrierFrequency"
        CType(Me.VTCarrierFrequency.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VTCarrierFrequency.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VTCarrierFrequency.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VTCarrierFrequency.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VTCarrierFrequency.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VTCarrierFrequency.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VTCarrierFrequency.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VTCarrierFrequency.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VTCarrierFrequency.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VTCarrierFrequency.Size = New System.Drawing.Size(133, 18)
        Me.VTCarrierFrequency.StyleController = Me.LayoutControlMain
        Me.VTCarrierFrequency.TabIndex = 31
        '
        'VTRSPowerLevel
        '
        Me.VTRSPowerLevel.Enabled = False
        Me.VTRSPowerLevel.Location = New System.Drawing.Point(833, 143)
        Me.VTRSPowerLevel.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VTRSPowerLevel.Name = "VTRSPowerLevel"
        CType(Me.VTRSPowerLevel.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VTRSPowerLevel.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VTRSPowerLevel.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VTRSPowerLevel.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VTRSPowerLevel.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VTRSPowerLevel.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VTRSPowerLevel.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VTRSPowerLevel.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VTRSPowerLevel.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VTRSPowerLevel.Size = New System.Drawing.Size(146, 18)
        Me.VTRSPowerLevel.StyleController = Me.LayoutControlMain
        Me.VTRSPowerLevel.TabIndex = 30
        '
        'VTMaximumGain
        '
        Me.VTMaximumGain.Enabled = False
        Me.VTMaximumGain.Location = New System.Drawing.Point(871, 115)
        Me.VTMaximumGain.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VTMaximumGain.Name = "VTMaximumGain"
        CType(Me.VTMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VTMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VTMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VTMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VTMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VTMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VTMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VTMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VTMaximumGain.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VTMaximumGain.Size = New System.Drawing.Size(108, 18)
        Me.VTMaximumGain.StyleController = Me.LayoutControlMain
        Me.VTMaximumGain.TabIndex = 29
        '
        'VTAntenna
        '
        Me.VTAntenna.Enabled = False
        Me.VTAntenna.Location = New System.Drawing.Point(827, 87)
        Me.VTAntenna.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VTAntenna.Name = "VTAntenna"
        CType(Me.VTAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VTAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VTAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VTAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VTAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VTAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VTAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VTAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VTAntenna.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VTAntenna.Size = New System.Drawing.Size(152, 18)
        Me.VTAntenna.StyleController = Me.LayoutControlMain
        Me.VTAntenna.TabIndex = 28
        '
        'VTID
        '
        Me.VTID.Enabled = False
        Me.VTID.Location = New System.Drawing.Point(861, 59)
        Me.VTID.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VTID.Name = "VTID"
        CType(Me.VTID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VTID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VTID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VTID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VTID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VTID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VTID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VTID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VTID.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VTID.Size = New System.Drawing.Size(118, 18)
        Me.VTID.StyleController = Me.LayoutControlMain
        Me.VTID.TabIndex = 27
        '
        'VTType
        '
        Me.VTType.Enabled = False
        Me.VTType.Location = New System.Drawing.Point(841, 31)
        Me.VTType.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VTType.Name = "VTType"
        CType(Me.VTType.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VTType.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VTType.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VTType.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VTType.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VTType.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VTType.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VTType.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VTType.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VTType.Size = New System.Drawing.Size(138, 18)
        Me.VTType.StyleController = Me.LayoutControlMain
        Me.VTType.TabIndex = 26
        '
        'VTModulationScheme
        '
        Me.VTModulationScheme.Enabled = False
        Me.VTModulationScheme.Location = New System.Drawing.Point(851, 199)
        Me.VTModulationScheme.MinimumSize = New System.Drawing.Size(108, 0)
        Me.VTModulationScheme.Name = "VTModulationScheme"
        CType(Me.VTModulationScheme.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.VTModulationScheme.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.VTModulationScheme.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.SlateGray
        CType(Me.VTModulationScheme.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.VTModulationScheme.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.VTModulationScheme.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.VTModulationScheme.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.VTModulationScheme.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.VTModulationScheme.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VTModulationScheme.Size = New System.Drawing.Size(128, 18)
        Me.VTModulationScheme.StyleController = Me.LayoutControlMain
        Me.VTModulationScheme.TabIndex = 31
        '
        'EpochTime
        '
        Me.EpochTime.Location = New System.Drawing.Point(130, 130)
        Me.EpochTime.MaximumSize = New System.Drawing.Size(121, 20)
        Me.EpochTime.MinimumSize = New System.Drawing.Size(121, 20)
        Me.EpochTime.Name = "EpochTime"
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBorderColor = True
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseBackColor = True
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseBorderColor = True
        CType(Me.EpochTime.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.EpochTime.Size = New System.Drawing.Size(121, 20)
        Me.EpochTime.StyleController = Me.LayoutControlMain
        Me.EpochTime.TabIndex = 29
        '
        'REC363
        '
        Me.REC363.AllowFocus = False
        Me.REC363.Appearance.BackColor = System.Drawing.Color.DarkRed
    End Sub

End Class
