' Hosts a victim-link editor as two side-by-side panels, transmitter and receiver, each showing
' either a tile menu for choosing a player type or a parameter form for the chosen type.
' Everything is driven by the two player-type strings: a tile click stores its item name and calls
' RefreshUIView, which reconciles the pair, passes the types to the menus and forms, picks menu or
' form per side, syncs antenna frequencies and restyles the top buttons. Child-control
' UserInteraction events go through VTUserInteraction or VRUserInteraction, which either update
' sibling controls here or re-raise the action with a side prefix on this form's own event.
' isTXShowMenu and isRXShowMenu record what each panel currently shows, and the top buttons toggle
' between the two views.
Imports DevExpress.XtraEditors

Public Class VictimForm
    ''' <summary>
    ''' The receiver form is constructed with False and the transmitter form with True; the same
    ''' form class serves both sides.
    ''' </summary>
    Public VRMainFormObject As VictimParsMainForm = New VictimParsMainForm(False)
    Public VTMainFormObject As VictimParsMainForm = New VictimParsMainForm(True)
    Public VRMenuObject As VictimMenuTile = New VictimMenuTile()
    Public VTMenuObject As VictimMenuTile = New VictimMenuTile()
    ''' <summary>
    ''' "NONE" means no choice yet and makes the matching panel show its menu; RefreshUIView may
    ''' also set VTPlayerType to a marker such as "NONE (FSS)" for receivers that pair with no
    ''' transmitter.
    ''' </summary>
    Public VRPlayerType As String = "NONE"
    Public VTPlayerType As String = "NONE"
    ''' <summary>
    ''' True while the panel shows the tile menu; the top button's click handler reads it to decide
    ''' whether to switch to the form or back to the menu.
    ''' </summary>
    Dim isTXShowMenu As Boolean = True 'Focus Menu
    Dim isRXShowMenu As Boolean = True 'Focus Menu

    Public Event UserInteraction(ByVal Action As String)

    ''' <summary>
    ''' Field initializers run in declaration order, so these must stay below VTMenuObject and
    ''' VRMenuObject; moved above them, they would dereference Nothing. They alias the menus' tile
    ''' controls so the Handles clauses below can catch ItemClick.
    ''' </summary>
    Public WithEvents VTPlayerMenu As TileControl = VTMenuObject.TileControl1
    Public WithEvents VRPlayerMenu As TileControl = VRMenuObject.TileControl1


    Public Sub New()
        MyBase.New()
        InitializeComponent()
        LayoutControl1.BestFit()
        'Default Loading
        VTMenuObject.SetVTMenu()

        ' Each child control is routed to its own side's dispatcher, so an action name like
        ' "AntennaTypeChange" is handled for the side that raised it.
        AddHandler VTMainFormObject.ModulationPars.UserInteraction, AddressOf VTUserInteraction
        AddHandler VTMainFormObject.TXPars.UserInteraction, AddressOf VTUserInteraction

        AddHandler VRMainFormObject.LoopPars.UserInteraction, AddressOf VRUserInteraction
        AddHandler VRMainFormObject.RXIficPars.UserInteraction, AddressOf VRUserInteraction
        AddHandler VRMainFormObject.PSfrequency.UserInteraction, AddressOf VRUserInteraction
        AddHandler VRMainFormObject.FSSPars.UserInteraction, AddressOf VRUserInteraction
        AddHandler VRMainFormObject.RadarBW.UserInteraction, AddressOf VRUserInteraction
        AddHandler VRMainFormObject.AirbornePars.UserInteraction, AddressOf VRUserInteraction

        AddHandler VTMainFormObject.AntennaPars.UserInteraction, AddressOf VTUserInteraction
        AddHandler VRMainFormObject.AntennaPars.UserInteraction, AddressOf VRUserInteraction

        AddHandler VTMainFormObject.DynES.UserInteraction, AddressOf VTUserInteraction
        AddHandler VRMainFormObject.DynES.UserInteraction, AddressOf VRUserInteraction

        AddHandler VTMainFormObject.DynSat.UserInteraction, AddressOf VTUserInteraction
        AddHandler VRMainFormObject.DynSat.UserInteraction, AddressOf VRUserInteraction
        ' Both types start as "NONE", so this first refresh shows both menus with red prompt
        ' buttons.
        RefreshUIView()
    End Sub

    ''' <summary>
    ''' Embeds a form as a child control of the panel; TopLevel must be False before the add, since
    ''' WinForms refuses to parent a top-level form. The same form instances are re-added on every
    ''' switch, and the size is copied once rather than docked.
    ''' </summary>
    Private Sub FillPanel(ByVal PC As PanelControl, ByVal frm As Form)
        PC.Controls.Clear()

        frm.TopLevel = False
        frm.Visible = True
        frm.Size = PC.Size

        PC.Controls.Add(frm)
    End Sub

    ''' <summary>
    ''' Resets both buttons to the neutral style, then sets caption and colour from the types.
    ''' ActivateDoublePanel runs first so the later ActivateSinglePanel call for a "NONE (...)"
    ''' transmitter is what remains.
    ''' </summary>
    Private Sub UpdateTopButton()
        ActivateDoublePanel()
        ButtonTX.Appearance.BackColor = Color.White
        ButtonTX.AppearanceHovered.BackColor = Color.LightSlateGray
        ButtonTX.Appearance.BorderColor = Color.SlateGray
        ButtonTX.Appearance.ForeColor = Color.SlateGray
        ButtonRX.Appearance.BackColor = Color.White
        ButtonRX.AppearanceHovered.BackColor = Color.LightSlateGray
        ButtonRX.Appearance.BorderColor = Color.SlateGray
        ButtonRX.Appearance.ForeColor = Color.SlateGray
        ' A "NONE" receiver gets a red prompt and its menu is forced back into view.
        Select Case VRPlayerType
            Case "NONE"
                ButtonRX.Text = "PLEASE CHOOSE VICTIM RECEIVER"
                ButtonRX.Appearance.BackColor = Color.DarkRed
                ButtonRX.AppearanceHovered.BackColor = Color.Maroon
                ButtonRX.AppearanceHovered.BorderColor = Color.Maroon
                ButtonRX.Appearance.BorderColor = Color.DarkRed
                ButtonRX.Appearance.ForeColor = Color.White
                MenuShow("RX")
            Case "SAT"
                ButtonRX.Text = "Victim Receiver: Satellite"
            Case "EXT"
                ButtonRX.Text = "Victim Receiver: External Spacecraft"
            Case "GSO"
                ButtonRX.Text = "Victim Receiver: GSO Satellite"
            Case "ES"
                ButtonRX.Text = "Victim Receiver: Earth Station"
            Case "AIRPLANE"
                ButtonRX.Text = "Victim Receiver: Aircraft"
            Case "RADAR"
                ButtonRX.Text = "Victim Receiver: Terrestrial Radar"
            Case "AIRBORNE"
                ButtonRX.Text = "Victim Receiver: Airborne Radar"
            Case "FSS"
                ButtonRX.Text = "Victim Receiver: Fixed Service Station"
            Case "PS"
                ButtonRX.Text = "Victim Receiver: EESS Sensor"
        End Select
        ' Any non-"NONE" value is painted steel blue, including one with no Case above, which
        ' keeps its previous caption.
        If VRPlayerType <> "NONE" Then
            ButtonRX.Appearance.BackColor = Color.SteelBlue
            ButtonRX.Appearance.BorderColor = Color.SteelBlue
            ButtonRX.AppearanceHovered.BackColor = Color.SlateGray
            ButtonRX.AppearanceHovered.BorderColor = Color.SlateGray
            ButtonRX.Appearance.ForeColor = Color.White
        End If

        Select Case VTPlayerType
            Case "SAT"
                ButtonTX.Text = "Victim Transmitter: Satellite"
            Case "EXT"
                ButtonTX.Text = "Victim Transmitter: External Spacecraft"
            Case "GSO"
                ButtonTX.Text = "Victim Transmitter: GSO Satellite"

            Case "ES"
                ButtonTX.Text = "Victim Transmitter: Earth Station"
            Case "NONE"
                ButtonTX.Text = "PLEASE CHOOSE VICTIM TRANSMITTER"
                ButtonTX.Appearance.BackColor = Color.DarkRed
                ButtonTX.AppearanceHovered.BackColor = Color.Maroon
                ButtonTX.AppearanceHovered.BorderColor = Color.Maroon
                ButtonTX.Appearance.BorderColor = Color.DarkRed
                ButtonTX.Appearance.ForeColor = Color.White
                MenuShow("TX")
            ' These markers come from RefreshUIView for receivers that have no transmitter; e.g.
            ' receiver "FSS" gives "NONE (FSS)", which collapses the layout to a single panel.
            Case "NONE (FSS)", "NONE (PS)", "NONE (Radar)", "NONE (Airborne)"
                ActivateSinglePanel()
        End Select
        If VTPlayerType <> "NONE" Then
            ButtonTX.Appearance.BackColor = Color.SteelBlue
            ButtonTX.Appearance.BorderColor = Color.SteelBlue
            ButtonTX.AppearanceHovered.BackColor = Color.SlateGray
            ButtonTX.AppearanceHovered.BorderColor = Color.SlateGray
            ButtonTX.Appearance.ForeColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Shows the empty spacers and hides the RX top-button item, the VT panel item and the
    ''' separator; the widths are set after BestFit so the fixed 253 is what stays.
    ''' </summary>
    Private Sub ActivateSinglePanel()
        Me.EmptySpaceLeft.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Me.EmptySpaceRight.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Me.LCITopPanelRX.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCIVTPanel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCISeparator.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LayoutControl1.BestFit()
        Me.EmptySpaceLeft.Width = 253
        Me.EmptySpaceRight.Width = 253

    End Sub
    ''' <summary>
    ''' Restores every item ActivateSinglePanel hides, plus LCITopPanelTX and LCIVRPanel.
    ''' </summary>
    Private Sub ActivateDoublePanel()
        LCITopPanelRX.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCITopPanelTX.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        EmptySpaceLeft.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        EmptySpaceRight.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIVTPanel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIVRPanel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCISeparator.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
    End Sub

    ''' <summary>
    ''' When a type is already chosen, the button turns neutral with a generic caption, acting as
    ''' the way back to the form; setting the flag True makes the next click call FormShow.
    ''' </summary>
    Private Sub MenuShow(ByVal TXorRX As String)

        If TXorRX = "TX" Then
            If VTPlayerType <> "NONE" Then
                ButtonTX.Text = "VICTIM TRANSMITTER"
                ButtonTX.Appearance.BackColor = Color.White
                ButtonTX.Appearance.ForeColor = Color.SlateGray
                ButtonTX.Appearance.BorderColor = Color.SlateGray
                ButtonTX.AppearanceHovered.BackColor = Color.SlateGray
                ButtonTX.AppearanceHovered.BorderColor = Color.SlateGray
                ButtonTX.AppearanceHovered.ForeColor = Color.White
            End If
            isTXShowMenu = True
            PanelControlVT.Controls.Clear()
            FillPanel(PanelControlVT, VTMenuObject)
        ElseIf TXorRX = "RX" Then
            If VRPlayerType <> "NONE" Then
                ButtonRX.Appearance.BackColor = Color.White
                ButtonRX.Appearance.ForeColor = Color.SlateGray
                ButtonRX.Appearance.BorderColor = Color.SlateGray
                ButtonRX.AppearanceHovered.BackColor = Color.SlateGray
                ButtonRX.AppearanceHovered.BorderColor = Color.SlateGray
                ButtonRX.AppearanceHovered.ForeColor = Color.White
                ButtonRX.Text = "VICTIM RECEIVER"
            End If
            isRXShowMenu = True
            PanelControlVR.Controls.Clear()
            FillPanel(PanelControlVR, VRMenuObject)
        ElseIf TXorRX = "Both" Then

            If VTPlayerType <> "NONE" Then
                ButtonTX.Text = "VICTIM TRANSMITTER"
                ButtonTX.Appearance.BackColor = Color.White
                ButtonTX.Appearance.ForeColor = Color.SlateGray
                ButtonTX.Appearance.BorderColor = Color.SlateGray
                ButtonTX.AppearanceHovered.BackColor = Color.SlateGray
                ButtonTX.AppearanceHovered.BorderColor = Color.SlateGray
                ButtonTX.AppearanceHovered.ForeColor = Color.White
            End If
            If VRPlayerType <> "NONE" Then
                ButtonRX.Text = "VICTIM RECEIVER"
                ButtonRX.Appearance.BackColor = Color.White
                ButtonRX.Appearance.ForeColor = Color.SlateGray
                ButtonRX.Appearance.BorderColor = Color.SlateGray
                ButtonRX.AppearanceHovered.BackColor = Color.SlateGray
                ButtonRX.AppearanceHovered.BorderColor = Color.SlateGray
                ButtonRX.AppearanceHovered.ForeColor = Color.White
            End If
            isTXShowMenu = True
            isRXShowMenu = True
            PanelControlVR.Controls.Clear()
            PanelControlVT.Controls.Clear()
            FillPanel(PanelControlVR, VRMenuObject)
            FillPanel(PanelControlVT, VTMenuObject)
        End If
        ' The separator turns slate grey only when both panels show menus, and white as soon as
        ' either shows a form.
        If isRXShowMenu And isTXShowMenu Then
            LabelSeparator.BackColor = Color.SlateGray
        Else
            LabelSeparator.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Mirror of MenuShow: clears the flag so the next button click returns to the menu, and puts
    ''' the side's parameter form into its panel.
    ''' </summary>
    Private Sub FormShow(ByVal TXorRX As String)
        If TXorRX = "TX" Then
            isTXShowMenu = False
            PanelControlVT.Controls.Clear()
            FillPanel(PanelControlVT, VTMainFormObject)
        ElseIf TXorRX = "RX" Then
            isRXShowMenu = False
            PanelControlVR.Controls.Clear()
            FillPanel(PanelControlVR, VRMainFormObject)
        ElseIf TXorRX = "Both" Then
            isTXShowMenu = False
            isRXShowMenu = False
            PanelControlVR.Controls.Clear()
            PanelControlVT.Controls.Clear()
            FillPanel(PanelControlVT, VTMainFormObject)
            FillPanel(PanelControlVR, VRMainFormObject)
        End If
        If isRXShowMenu And isTXShowMenu Then
            LabelSeparator.BackColor = Color.SlateGray
        Else
            LabelSeparator.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Order matters: types are reconciled first, then passed to menus and forms, then views
    ''' chosen, and UpdateTopButton runs last so captions reflect the final types.
    ''' </summary>
    Public Sub RefreshUIView()
        ButtonTX.Visible = True
        ButtonRX.Visible = True

        ' Receivers that stand alone replace any transmitter choice with a marker, so a previous
        ' transmitter selection is lost here.
        If VRPlayerType = "FSS" Then VTPlayerType = "NONE (FSS)"
        If VRPlayerType = "RADAR" Then VTPlayerType = "NONE (Radar)"
        If VRPlayerType = "PS" Then VTPlayerType = "NONE (PS)"
        If VRPlayerType = "AIRBORNE" Then VTPlayerType = "NONE (Airborne)"

        ' Moving back to a receiver that needs a transmitter turns the marker into plain "NONE".
        ' E.g. "FSS" then "SAT" gives VTPlayerType "NONE (FSS)" then "NONE", so the red prompt and
        ' menu return. A real transmitter choice such as "ES" survives this block.
        If (VRPlayerType = "SAT" Or VRPlayerType = "ES" Or VRPlayerType = "EXT" Or VRPlayerType = "AIRPLANE" Or VRPlayerType = "GSO") Then
            If VTPlayerType = "NONE (FSS)" Then VTPlayerType = "NONE"
            If VTPlayerType = "NONE (Radar)" Then VTPlayerType = "NONE"
            If VTPlayerType = "NONE (PS)" Then VTPlayerType = "NONE"
            If VTPlayerType = "NONE (Airborne)" Then VTPlayerType = "NONE"
        End If

        If VTPlayerType = "NONE" Then MenuShow("TX")

        If VRPlayerType = "NONE" Then MenuShow("RX")

        ' Menus and forms receive the raw strings, markers included.
        VTMenuObject.SetPlayerType(VTPlayerType)
        VRMenuObject.SetPlayerType(VRPlayerType)

        VTMainFormObject.UpdatePlayerForm(VTPlayerType)
        VRMainFormObject.UpdatePlayerForm(VRPlayerType)

        ' Both minimum-range controls are switched off first, and one is switched back on only for
        ' a SAT or EXT transmitter paired with an ES receiver; any other pairing leaves both off.
        VTMainFormObject.EnableDisableMinRange(False, "SAT")
        VTMainFormObject.EnableDisableMinRange(False, "EXT")
        If VTPlayerType = "SAT" And VRPlayerType = "ES" Then VTMainFormObject.EnableDisableMinRange(True, "SAT")
        If VTPlayerType = "EXT" And VRPlayerType = "ES" Then VTMainFormObject.EnableDisableMinRange(True, "EXT")

        ' After the forms are updated, a "NONE" side shows its menu and any other side, markers
        ' included, shows its form.
        If VTPlayerType = "NONE" Then MenuShow("TX")

        If VRPlayerType = "NONE" Then MenuShow("RX")

        If VTPlayerType <> "NONE" Then
            FormShow("TX")
        End If
        If VRPlayerType <> "NONE" Then
            FormShow("RX")
        End If

        ' Same max-gain and G/T update as the receiver's "AntennaUpdate" action, so the derived
        ' values match the newly loaded form.
        VRMainFormObject.AntennaPars.RefreshView()
        VTMainFormObject.ModulationPars.Refreshview()
        VRMainFormObject.HWPars.setMaxGain(TextBoxToDouble(VRMainFormObject.AntennaPars.MaxGain.Text))
        VRMainFormObject.HWPars.UpdateGT()

        SetFrequency()
        UpdateTopButton()

    End Sub

    ''' <summary>
    ''' The tile's Name is taken as the player type, so tile names must match the strings tested in
    ''' this class, e.g. "SAT" or "ES".
    ''' </summary>
    Public Sub VTPlayerChanged(ByVal sender As Object, ByVal e As TileItemEventArgs) Handles VTPlayerMenu.ItemClick
        VTPlayerType = e.Item.Name
        RefreshUIView()
    End Sub

    Public Sub VRPlayerChanged(ByVal sender As Object, ByVal e As TileItemEventArgs) Handles VRPlayerMenu.ItemClick
        VRPlayerType = e.Item.Name
        RefreshUIView()
    End Sub

    Private Sub ButtonRX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRX.Click
        ' UpdateTopButton puts back the caption MenuShow replaced; a NONE side gets its menu again.
        If isRXShowMenu = True Then FormShow("RX") : UpdateTopButton() Else MenuShow("RX")
    End Sub

    Private Sub ButtonTX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTX.Click
        ' Same toggle as the receiver button: from the menu go to the form and restore the
        ' caption, otherwise go back to the menu.
        If isTXShowMenu = True Then FormShow("TX") : UpdateTopButton() Else MenuShow("TX")
    End Sub


    ''' <summary>
    ''' Actions that only touch this form are handled here; database and SSO requests are re-raised
    ''' with a "VT" prefix so the listener can tell which side asked.
    ''' </summary>
    Private Sub VTUserInteraction(ByVal Action As String)
        Select Case Action
            Case "ChangedModulationType", "SymbolRateUpdate"
                ModulationInteraction()
                VTMainFormObject.ModulationPars.Refreshview()
            Case "FrequencyUpdate"
                SetFrequency()
            Case "AntennaTypeChange"
                VTMainFormObject.AntennaPars.RefreshView()
            Case "ESDB"
                RaiseEvent UserInteraction("VTESDB")
            Case "SATDB"
                RaiseEvent UserInteraction("VTSATDB")
            Case "SSO"
                RaiseEvent UserInteraction("VTSSO")
        End Select
    End Sub

    ''' <summary>
    ''' The IFIC switch is raised from the receiver side but sets the flag on both forms before
    ''' either SwitchIfic call, keeping the two panels in the same mode.
    ''' </summary>
    Private Sub VRUserInteraction(ByVal Action As String)
        Select Case Action
            Case "gotoIFIC"
                VRMainFormObject.IficFlag = True
                VTMainFormObject.IficFlag = True
                VRMainFormObject.SwitchIfic()
                VTMainFormObject.SwitchIfic()

            Case "gotoSTD"
                VRMainFormObject.IficFlag = False
                VTMainFormObject.IficFlag = False
                VRMainFormObject.SwitchIfic()
                VTMainFormObject.SwitchIfic()

            Case "AntennaUpdate"
                VRMainFormObject.HWPars.setMaxGain(TextBoxToDouble(VRMainFormObject.AntennaPars.MaxGain.Text))
                VRMainFormObject.HWPars.UpdateGT()
            Case "AntennaTypeChange"
                VRMainFormObject.AntennaPars.RefreshView()
            Case "FrequencyUpdate"
                SetFrequency()
            Case "ESDB"
                RaiseEvent UserInteraction("VRESDB")
            Case "SATDB"
                RaiseEvent UserInteraction("VRSATDB")
            Case "SSO"
                RaiseEvent UserInteraction("VRSSO")
        End Select
    End Sub

    ''' <summary>
    ''' The text-box symbol rate goes to ModulationPars multiplied by 1000 and to LoopPars unscaled;
    ''' e.g. "250" gives SymbolRate 250000 while UpdateIt receives 250. "Carrier Only" hides the
    ''' symbol-rate row.
    ''' </summary>
    Private Sub ModulationInteraction()
        VTMainFormObject.ModulationPars.SymbolRate = TextBoxToDouble(VTMainFormObject.TXPars.SymbolRate.Text) * 1000
        VRMainFormObject.LoopPars.UpdateIt(CStr(VTMainFormObject.ModulationPars.ModulationType.SelectedItem), TextBoxToDouble(VTMainFormObject.TXPars.SymbolRate.Text))

        If CStr(VTMainFormObject.ModulationPars.ModulationType.SelectedItem) = "Carrier Only" Then
            VTMainFormObject.TXPars.LCISymbolRate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Else
            VTMainFormObject.TXPars.LCISymbolRate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If
    End Sub
    ''' <summary>
    ''' The receiver type picks the frequency source. Two-ended pairings feed the transmitter's
    ''' frequency to both antennas; stand-alone receivers use their own centre-frequency field;
    ''' "NONE" updates nothing.
    ''' </summary>
    Private Sub SetFrequency()
        Select Case VRPlayerType
            Case "FSS"
                VRMainFormObject.AntennaPars.setFrequency(TextBoxToDouble(VRMainFormObject.FSSPars.CenterFrequency.Text))
            Case "ES", "AIRPLANE", "EXT", "SAT", "GSO"
                VTMainFormObject.AntennaPars.setFrequency(TextBoxToDouble(VTMainFormObject.TXPars.Frequency.Text))
                VRMainFormObject.AntennaPars.setFrequency(TextBoxToDouble(VTMainFormObject.TXPars.Frequency.Text))
            Case "PS"
                VRMainFormObject.AntennaPars.setFrequency(TextBoxToDouble(VRMainFormObject.PSfrequency.Frequency.Text))
            Case "RADAR"
                VRMainFormObject.AntennaPars.setFrequency(TextBoxToDouble(VRMainFormObject.RadarBW.CenterFrequency.Text))
            Case "AIRBORNE"
                VRMainFormObject.AntennaPars.setFrequency(TextBoxToDouble(VRMainFormObject.AirbornePars.Frequency.Text))
        End Select

    End Sub
    ''' <summary>
    ''' Re-raises the SSO request for both sides, receiver first, without any prior user action.
    ''' </summary>
    Public Sub RefreshMe()
        RaiseEvent UserInteraction("VRSSO")
        RaiseEvent UserInteraction("VTSSO")
    End Sub
End Class
