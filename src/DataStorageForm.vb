' Shows a grid of check boxes that mirrors a list of three Boolean arrays. Outer index 0, 1 and 2
' map to the VTVR, ITIR and ITVR columns, and inner index 0 to 4 map to Elevation, AngleGain,
' LinkBudget, Range and Position. SetSelection pushes the caller's flags and text-output choice
' into the boxes. The user then edits them directly or through row and column toggle buttons, and
' GetSelection copies the boxes back into the same arrays. Two histogram check boxes switch their
' resolution editors on and off, and the Close button only reports back through CloseEvent.
Partial Public Class DataStorageForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Both resolution editors get a one-decimal format and a starting value, which has to come
    ''' after InitializeComponent because that call creates the controls these lines touch.
    ''' </summary>
    Public Sub New()


        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetFormat(ResolutionElevation, "0.0")
        SetFormat(ResolutionGain, "0.0")
        ' The text is set explicitly so both editors show 0.0 from the start rather than staying
        ' empty.
        ResolutionElevation.Text = "0.0"
        ResolutionGain.Text = "0.0"

    End Sub

    ''' <summary>
    ''' Listeners receive a window name as a string; this form sends DATASTORAGE from its Close
    ''' button.
    ''' </summary>
    Public Delegate Sub CloseEventEventHandler(ByVal windowName As String)

    Public Event CloseEvent As CloseEventEventHandler

    ''' <summary>
    ''' Expects at least three arrays with at least five elements each, or the indexing throws.
    ''' Every box is cleared first so that a False flag leaves its box unchecked even if an earlier
    ''' call or the user had checked it.
    ''' </summary>
    Public Sub SetSelection(StoreLinkPars As List(Of Boolean()), ByVal GenerateTxt As Boolean)
        ElevationVTVR.Checked = False
        AngleGainVTVR.Checked = False
        LinkBudgetVTVR.Checked = False
        RangeVTVR.Checked = False
        PositionVTVR.Checked = False

        ElevationITIR.Checked = False
        PositionITIR.Checked = False

        ElevationITVR.Checked = False
        AngleGainITVR.Checked = False
        LinkBudgetITVR.Checked = False
        RangeITVR.Checked = False
        PositionITVR.Checked = False

        StoreTXT.Checked = False
        ' StoreTXT ends up equal to GenerateTxt.
        If GenerateTxt = True Then
            StoreTXT.Checked = True
        End If

        ' Inner indices follow one order in every array: 0 Elevation, 1 AngleGain, 2 LinkBudget, 3
        ' Range, 4 Position; for example StoreLinkPars(2)(3) = True checks RangeITVR.
        If StoreLinkPars(0)(0) = True Then
            ElevationVTVR.Checked = True
        End If
        If StoreLinkPars(0)(1) = True Then
            AngleGainVTVR.Checked = True
        End If
        If StoreLinkPars(0)(2) = True Then
            LinkBudgetVTVR.Checked = True
        End If
        If StoreLinkPars(0)(3) = True Then
            RangeVTVR.Checked = True
        End If
        If StoreLinkPars(0)(4) = True Then
            PositionVTVR.Checked = True
        End If

        ' The ITIR column has only Elevation and Position boxes, so positions 1 to 3 of array 1
        ' are ignored here.
        If StoreLinkPars(1)(0) = True Then
            ElevationITIR.Checked = True
        End If
        If StoreLinkPars(1)(4) = True Then
            PositionITIR.Checked = True
        End If

        If StoreLinkPars(2)(0) = True Then
            ElevationITVR.Checked = True
        End If
        If StoreLinkPars(2)(1) = True Then
            AngleGainITVR.Checked = True
        End If
        If StoreLinkPars(2)(2) = True Then
            LinkBudgetITVR.Checked = True
        End If
        If StoreLinkPars(2)(3) = True Then
            RangeITVR.Checked = True
        End If
        If StoreLinkPars(2)(4) = True Then
            PositionITVR.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Writes into the caller's existing arrays rather than building new ones, so the list must
    ''' already hold three arrays of at least five elements, and any other reference to those arrays
    ''' sees the new values. The flags are cleared and then set from the boxes, making this the
    ''' inverse of SetSelection with the same index map.
    ''' </summary>
    Public Sub GetSelection(ByRef StoreLinkPars As List(Of Boolean()), ByRef GenerateTxt As Boolean)
        StoreLinkPars(0)(0) = False
        StoreLinkPars(0)(1) = False
        StoreLinkPars(0)(2) = False
        StoreLinkPars(0)(3) = False
        StoreLinkPars(0)(4) = False

        ' Positions 1 to 3 of array 1 are neither cleared nor set, so whatever the caller stored
        ' there survives.
        StoreLinkPars(1)(0) = False
        StoreLinkPars(1)(4) = False

        StoreLinkPars(2)(0) = False
        StoreLinkPars(2)(1) = False
        StoreLinkPars(2)(2) = False
        StoreLinkPars(2)(3) = False
        StoreLinkPars(2)(4) = False

        GenerateTxt = False
        If StoreTXT.Checked = True Then
            GenerateTxt = True
        End If

        If ElevationVTVR.Checked = True Then
            StoreLinkPars(0)(0) = True
        End If
        If AngleGainVTVR.Checked = True Then
            StoreLinkPars(0)(1) = True
        End If
        If LinkBudgetVTVR.Checked = True Then
            StoreLinkPars(0)(2) = True
        End If
        If RangeVTVR.Checked = True Then
            StoreLinkPars(0)(3) = True
        End If
        If PositionVTVR.Checked = True Then
            StoreLinkPars(0)(4) = True
        End If

        If ElevationITIR.Checked = True Then
            StoreLinkPars(1)(0) = True
        End If
        If PositionITIR.Checked = True Then
            StoreLinkPars(1)(4) = True
        End If

        If ElevationITVR.Checked = True Then
            StoreLinkPars(2)(0) = True
        End If
        If AngleGainITVR.Checked = True Then
            StoreLinkPars(2)(1) = True
        End If
        If LinkBudgetITVR.Checked = True Then
            StoreLinkPars(2)(2) = True
        End If
        If RangeITVR.Checked = True Then
            StoreLinkPars(2)(3) = True
        End If
        If PositionITVR.Checked = True Then
            StoreLinkPars(2)(4) = True
        End If
    End Sub

    ''' <summary>
    ''' Only raises CloseEvent; hiding or disposing the form is left to whoever handles it, and with
    ''' no handler attached the click does nothing.
    ''' </summary>
    Private Sub Close_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseButton.Click
        RaiseEvent CloseEvent("DATASTORAGE")
    End Sub

    ''' <summary>
    ''' One handler serves the five row buttons and picks the row from the clicked button's Name.
    ''' Renaming a button in the designer makes its clicks fall through the Select with no effect,
    ''' and a sender that is not a SimpleButton makes CType throw.
    ''' </summary>
    Private Sub StoreClick_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Elevation.Click, AngleAndGain.Click, RangeAndDoppler.Click, LinkBudget.Click, Position.Click

        Dim NameUsed As String
        Dim senderSimpleButton As DevExpress.XtraEditors.SimpleButton

        senderSimpleButton = CType(sender, DevExpress.XtraEditors.SimpleButton)
        NameUsed = senderSimpleButton.Name

        ' Each row follows one rule: if any of its boxes is checked, all are cleared, and only
        ' when none is checked are all set. For example, Elevation with only ElevationVTVR checked
        ' goes to all clear, and a second click then checks all three.
        Select Case NameUsed
            Case "Elevation"
                If (ElevationVTVR.Checked = True And ElevationITVR.Checked = True And ElevationITIR.Checked = True) Then
                    ElevationVTVR.Checked = False
                    ElevationITVR.Checked = False
                    ElevationITIR.Checked = False
                    Exit Sub
                End If
                If (ElevationVTVR.Checked = False And ElevationITVR.Checked = False And ElevationITIR.Checked = False) Then
                    ElevationVTVR.Checked = True
                    ElevationITVR.Checked = True
                    ElevationITIR.Checked = True
                Else
                    ElevationVTVR.Checked = False
                    ElevationITVR.Checked = False
                    ElevationITIR.Checked = False
                End If
            ' Rows without an ITIR box toggle only the VTVR and ITVR pair; Elevation and Position
            ' are the only rows with three boxes.
            Case "AngleAndGain"
                If (AngleGainVTVR.Checked = True And AngleGainITVR.Checked = True) Then
                    AngleGainVTVR.Checked = False
                    AngleGainITVR.Checked = False
                    Exit Sub
                End If
                If (AngleGainVTVR.Checked = False And AngleGainITVR.Checked = False) Then
                    AngleGainVTVR.Checked = True
                    AngleGainITVR.Checked = True
                Else
                    AngleGainVTVR.Checked = False
                    AngleGainITVR.Checked = False
                End If
            Case "RangeAndDoppler"
                If (RangeVTVR.Checked = True And RangeITVR.Checked = True) Then
                    RangeVTVR.Checked = False
                    RangeITVR.Checked = False
                    Exit Sub
                End If
                If (RangeVTVR.Checked = False And RangeITVR.Checked = False) Then
                    RangeVTVR.Checked = True
                    RangeITVR.Checked = True
                Else
                    RangeVTVR.Checked = False
                    RangeITVR.Checked = False
                End If
            Case "LinkBudget"
                If (LinkBudgetVTVR.Checked = True And LinkBudgetITVR.Checked = True) Then
                    LinkBudgetVTVR.Checked = False
                    LinkBudgetITVR.Checked = False
                    Exit Sub
                End If
                If (LinkBudgetVTVR.Checked = False And LinkBudgetITVR.Checked = False) Then
                    LinkBudgetVTVR.Checked = True
                    LinkBudgetITVR.Checked = True
                Else
                    LinkBudgetVTVR.Checked = False
                    LinkBudgetITVR.Checked = False
                End If
            Case "Position"
                If (PositionVTVR.Checked = True And PositionITIR.Checked = True And PositionITVR.Checked = True) Then
                    PositionVTVR.Checked = False
                    PositionITIR.Checked = False
                    PositionITVR.Checked = False
                    Exit Sub
                End If
                If (PositionVTVR.Checked = False And PositionITIR.Checked = False And PositionITVR.Checked = False) Then
                    PositionVTVR.Checked = True
                    PositionITIR.Checked = True
                    PositionITVR.Checked = True
                Else
                    PositionVTVR.Checked = False
                    PositionITIR.Checked = False
                    PositionITVR.Checked = False
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Uses the same name-based dispatch and the same toggle rule as the row buttons, applied down
    ''' a column. VTVR and ITVR cover all five rows, while ITIR covers only Elevation and Position.
    ''' </summary>
    Private Sub link_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VTVR.Click, ITIR.Click, ITVR.Click
        Dim NameUsed As String
        Dim senderSimpleButton As DevExpress.XtraEditors.SimpleButton

        senderSimpleButton = CType(sender, DevExpress.XtraEditors.SimpleButton)
        NameUsed = senderSimpleButton.Name

        Select Case NameUsed
            Case "VTVR"
                If (ElevationVTVR.Checked = True And AngleGainVTVR.Checked = True And LinkBudgetVTVR.Checked = True And RangeVTVR.Checked = True And PositionVTVR.Checked = True) Then
                    ElevationVTVR.Checked = False
                    AngleGainVTVR.Checked = False
                    LinkBudgetVTVR.Checked = False
                    RangeVTVR.Checked = False
                    PositionVTVR.Checked = False
                    Exit Sub
                End If
                If (ElevationVTVR.Checked = False And AngleGainVTVR.Checked = False And LinkBudgetVTVR.Checked = False And RangeVTVR.Checked = False And PositionVTVR.Checked = False) Then
                    ElevationVTVR.Checked = True
                    AngleGainVTVR.Checked = True
                    LinkBudgetVTVR.Checked = True
                    RangeVTVR.Checked = True
                    PositionVTVR.Checked = True
                Else
                    ElevationVTVR.Checked = False
                    AngleGainVTVR.Checked = False
                    LinkBudgetVTVR.Checked = False
                    RangeVTVR.Checked = False
                    PositionVTVR.Checked = False
                End If
            Case "ITIR"
                ' Example: ElevationITIR checked and PositionITIR clear is a mixed state, so both
                ' end clear; the next click checks both.
                If (PositionITIR.Checked = True And ElevationITIR.Checked = True) Then
                    ElevationITIR.Checked = False
                    PositionITIR.Checked = False
                    Exit Sub
                End If
                If (PositionITIR.Checked = False And ElevationITIR.Checked = False) Then
                    ElevationITIR.Checked = True
                    PositionITIR.Checked = True
                Else
                    ElevationITIR.Checked = False
                    PositionITIR.Checked = False
                End If
            Case "ITVR"
                If (ElevationITVR.Checked = True And AngleGainITVR.Checked = True And LinkBudgetITVR.Checked = True And RangeITVR.Checked = True And PositionITVR.Checked = True) Then
                    ElevationITVR.Checked = False
                    AngleGainITVR.Checked = False
                    LinkBudgetITVR.Checked = False
                    RangeITVR.Checked = False
                    PositionITVR.Checked = False
                    Exit Sub
                End If
                If (ElevationITVR.Checked = False And AngleGainITVR.Checked = False And LinkBudgetITVR.Checked = False And RangeITVR.Checked = False And PositionITVR.Checked = False) Then
                    ElevationITVR.Checked = True
                    AngleGainITVR.Checked = True
                    LinkBudgetITVR.Checked = True
                    RangeITVR.Checked = True
                    PositionITVR.Checked = True
                Else
                    ElevationITVR.Checked = False
                    AngleGainITVR.Checked = False
                    LinkBudgetITVR.Checked = False
                    RangeITVR.Checked = False
                    PositionITVR.Checked = False
                End If
        End Select

    End Sub

    ''' <summary>
    ''' The gain resolution editor is usable only while ITGainHistogram is checked, and the two If
    ''' blocks together make Enabled follow Checked on every change.
    ''' </summary>
    Private Sub ITGainHistogram_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ITGainHistogram.CheckedChanged
        If ITGainHistogram.Checked = True Then
            ResolutionGain.Enabled = True
        End If
        If ITGainHistogram.Checked = False Then
            ResolutionGain.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the elevation resolution editor, driven by VictimElevation instead.
    ''' </summary>
    Private Sub VictimElevation_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles VictimElevation.CheckedChanged
        If VictimElevation.Checked = True Then
            ResolutionElevation.Enabled = True
        End If
        If VictimElevation.Checked = False Then
            ResolutionElevation.Enabled = False
        End If
    End Sub
End Class
