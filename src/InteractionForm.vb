' Provides a control panel that turns button clicks into string commands for listeners of its
' events. Run-mode and step buttons raise Interaction, and the four event buttons raise
' ProceedToEvent after being highlighted. The owner calls SetMode to show which run mode is active
' and which step buttons can be used. The owner calls SetNormalButtonEvent to clear the
' event-button highlights. The owner reads these colors back, because a mode button only fires
' while it looks unpressed.
Imports DevExpress.XtraEditors

Public Class InteractionForm
    Public Event Interaction(interactionName As String)
    Public Shared Event StopSimulation()
    Public Event ProceedToEvent(EventName As String)

    Public Sub New()

        ' Questa chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    ''' <summary>
    ''' One handler serves all five buttons and tells them apart by control Name, so renaming a
    ''' button in the designer silently stops its command.
    ''' </summary>
    Private Sub Button_Click(sender As Object, e As EventArgs) Handles NextStep.Click, Break.Click, SingleBtn.Click, FastBtn.Click, ContinuosBtn.Click
        Select Case CType(sender, SimpleButton).Name
            Case "NextStep"
                RaiseEvent Interaction("NEXT")
            Case "Break"
                RaiseEvent Interaction("STOP")
            Case "SingleBtn"
                ' PressedBtn paints the active mode SlateGray and the others WhiteSmoke, so
                ' clicking the mode already selected raises nothing.
                If SingleBtn.Appearance.BackColor = Color.WhiteSmoke Then RaiseEvent Interaction("SINGLE STEP")
            Case "ContinuosBtn"
                If ContinuosBtn.Appearance.BackColor = Color.WhiteSmoke Then RaiseEvent Interaction("CONTINUOS")
            Case "FastBtn"
                If FastBtn.Appearance.BackColor = Color.WhiteSmoke Then RaiseEvent Interaction("FAST")
        End Select
    End Sub

    ''' <summary>
    ''' Each click keeps its SteelBlue highlight until SetNormalButtonEvent is called, so several
    ''' event buttons can show as highlighted at once.
    ''' </summary>
    Private Sub StopEvent_Click(sender As Object, e As EventArgs) Handles VictimVisibility.Click, InterferenceEvent.Click, VictimLink.Click, InterferenceExcess.Click
        Select Case CType(sender, SimpleButton).Name
            Case "VictimVisibility"
                VictimVisibility.Appearance.BackColor = Color.SteelBlue
                VictimVisibility.Appearance.ForeColor = Color.White
                RaiseEvent ProceedToEvent("VISIBILITY")
            Case "InterferenceEvent"
                InterferenceEvent.Appearance.BackColor = Color.SteelBlue
                InterferenceEvent.Appearance.ForeColor = Color.White
                RaiseEvent ProceedToEvent("INTERFERENCE")
            Case "VictimLink"
                VictimLink.Appearance.BackColor = Color.SteelBlue
                VictimLink.Appearance.ForeColor = Color.White
                RaiseEvent ProceedToEvent("LINK")
            Case "InterferenceExcess"
                InterferenceExcess.Appearance.BackColor = Color.SteelBlue
                InterferenceExcess.Appearance.ForeColor = Color.White
                RaiseEvent ProceedToEvent("EXCESS")
        End Select
    End Sub
    Public Sub SetNormalButtonEvent()
        VictimVisibility.Appearance.BackColor = Color.White
        InterferenceEvent.Appearance.BackColor = Color.White
        VictimLink.Appearance.BackColor = Color.White
        InterferenceExcess.Appearance.BackColor = Color.White

        VictimVisibility.Appearance.ForeColor = Color.SlateGray
        InterferenceEvent.Appearance.ForeColor = Color.SlateGray
        VictimLink.Appearance.ForeColor = Color.SlateGray
        InterferenceExcess.Appearance.ForeColor = Color.SlateGray
    End Sub
    ''' <summary>
    ''' True gives the selected look, and False gives the WhiteSmoke look that Button_Click treats
    ''' as selectable.
    ''' </summary>
    Private Sub PressedBtn(ByRef button As SimpleButton, TorF As Boolean)
        If TorF Then
            button.Appearance.BackColor = Color.SlateGray
            button.Appearance.ForeColor = Color.White
            button.Appearance.BorderColor = Color.SlateGray
        Else
            button.Appearance.BackColor = Color.WhiteSmoke
            button.Appearance.ForeColor = Color.SlateGray
            button.Appearance.BorderColor = Color.WhiteSmoke
        End If
    End Sub
    ''' <summary>
    ''' Unrecognised mode strings change nothing. Only SINGLE enables Break, and the other modes
    ''' leave Break as it was.
    ''' </summary>
    Public Sub SetMode(Mode As String)
        Select Case Mode
            Case "SINGLE"
                PressedBtn(SingleBtn, True)
                PressedBtn(ContinuosBtn, False)
                PressedBtn(FastBtn, False)

                NextStep.Enabled = True
                Break.Enabled = True
            Case "CONTINUOS"
                PressedBtn(SingleBtn, False)
                PressedBtn(ContinuosBtn, True)
                PressedBtn(FastBtn, False)

                ' NextStep is usable only in SINGLE mode, so an explicit NEXT command can be sent
                ' only in single-step operation.
                NextStep.Enabled = False
            Case "FAST"
                PressedBtn(SingleBtn, False)
                PressedBtn(ContinuosBtn, False)
                PressedBtn(FastBtn, True)

                NextStep.Enabled = False
        End Select
    End Sub
End Class
