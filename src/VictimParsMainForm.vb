''' <summary>
''' A settings window that shows a victim receiver's or transmitter's parameter sub-forms in four
''' panels, PC1 to PC4, chosen by player type. The constructor records whether the victim transmits
''' and adjusts shared sub-forms to match. UpdatePlayerForm empties the panels and embeds the
''' sub-forms for the type. IficFlag and isTransmitter decide which hardware, IFIC, modulation and
''' antenna forms appear. SwitchIfic re-lays only the panels that depend on IficFlag.
''' EnableDisableMinRange toggles the minimum-range item on the SAT or EXT dynamics form.
''' </summary>
Public Class VictimParsMainForm

    'Sizes:(490 , 534)
    Public DynSat As New SatDynSubForm
    ''' <summary>
    ''' Each sub-form is created once with this form and reused whenever it is shown again, so
    ''' values entered in it survive switches between player types.
    ''' </summary>
    Public DynGSO As New GSODynSubForm
    Public DynExt As New ExtSatDynSubForm
    Public DynES As New ESDynSubForm
    Public HWPars As New HWparSubForm
    Public LoopPars As New RecLoopSubForm
    Public PSfrequency As New PSFreqSubForm
    Public PSpars As New PSparametersSubForm
    Public DynRadar As New RadarDynSubForm
    Public RadarBW As New RadarBWSubForm
    Public FSSPars As New FSSSettingsSubForm
    Public DynVRFSS As New VRFSSDynSubForm
    Public DynAirplane As New AirplaneDynSubForm
    Public AirbornePars As New AirborneParsSubForm
    Public AntennaPars As New AntennaSubForm
    Public RXIficPars As New IficParsVRSubForm
    Public TXPars As New TXparsVTSubForm
    Public ModulationPars As New ModulationSubForm

    ''' <summary>
    ''' Callers set this before calling UpdatePlayerForm or SwitchIfic; changing it alone does not
    ''' rearrange the panels.
    ''' </summary>
    Public IficFlag As Boolean = False
    ''' <summary>
    ''' Starts as "NONE", which UpdatePlayerForm treats as a type with no sub-forms.
    ''' </summary>
    Dim PlayerType As String = "NONE"
    Public isTransmitter As Boolean = False

    Public Sub New(ByVal isTransmitter_ As Boolean)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        isTransmitter = isTransmitter_
        ' Receivers never show the minimum-range item on the SAT dynamics form.
        ' EnableDisableMinRange can show it again later.
        If isTransmitter = False Then
            DynSat.LCIMinRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        If isTransmitter = True Then
            AntennaPars.UDAformObj.LabelTop.Text = "VICTIM TRANSMITTER USER-DESIGN ANTENNA"
        End If

        If isTransmitter = False Then
            AntennaPars.UDAformObj.LabelTop.Text = "VICTIM RECEIVER USER-DESIGN ANTENNA"
        End If
    End Sub

    ''' <summary>
    ''' Controls.Clear detaches the embedded sub-forms without disposing them, so FillPanel can
    ''' embed the same instances again.
    ''' </summary>
    Private Sub PanelClear()
        PC1.Controls.Clear()
        PC2.Controls.Clear()
        PC3.Controls.Clear()
        PC4.Controls.Clear()
    End Sub

    ''' <summary>
    ''' A Form must have TopLevel set to False before it can be added as a child control. Its size
    ''' is copied from the panel once, so it does not follow later panel resizes.
    ''' </summary>
    Private Sub FillPanel(ByVal PC As DevExpress.XtraEditors.PanelControl, ByVal frm As Form)
        frm.TopLevel = False
        frm.Visible = True
        frm.Size = PC.Size
        PC.Controls.Add(frm)
    End Sub


    ''' <summary>
    ''' Stores the type and clears all four panels first. Only the panels named in the matching case
    ''' are refilled.
    ''' </summary>
    Public Sub UpdatePlayerForm(ByVal PlayerType_ As String)
        PlayerType = PlayerType_
        PanelClear()

        Select Case PlayerType
            Case "SAT", "EXT", "GSO", "ES"
                If PlayerType = "SAT" Then FillPanel(PC1, DynSat)
                If PlayerType = "EXT" Then FillPanel(PC1, DynExt)
                If PlayerType = "ES" Then FillPanel(PC1, DynES)
                If PlayerType = "GSO" Then FillPanel(PC1, DynGSO)

                ' For a transmitter with IFIC on, only PC2 is filled. PC3 and PC4 stay empty after
                ' PanelClear.
                If isTransmitter = True Then
                    If IficFlag = True Then
                        FillPanel(PC2, TXPars)
                        TXPars.SetIFICON()
                    Else
                        FillPanel(PC2, TXPars)
                        TXPars.SetIFICOFF()
                        FillPanel(PC3, ModulationPars)
                        ModulationPars.Refreshview()
                        FillPanel(PC4, AntennaPars)
                        AntennaPars.RefreshView()
                    End If
                Else
                    FillPanel(PC2, HWPars)
                    If IficFlag = False Then
                        FillPanel(PC3, LoopPars)
                    Else
                        FillPanel(PC3, RXIficPars)
                    End If
                    FillPanel(PC4, AntennaPars)
                    AntennaPars.RefreshView()
                End If

            ' PS reuses the SAT dynamics form and ignores both isTransmitter and IficFlag.
            Case "PS"
                FillPanel(PC1, DynSat)
                FillPanel(PC2, PSfrequency)
                FillPanel(PC3, PSpars)
                FillPanel(PC4, AntennaPars)
                AntennaPars.RefreshView()

            Case "RADAR"
                FillPanel(PC1, DynRadar)
                FillPanel(PC2, HWPars)
                FillPanel(PC3, RadarBW)
                FillPanel(PC4, AntennaPars)
                AntennaPars.RefreshView()


            Case "FSS"
                FillPanel(PC1, DynVRFSS)
                ' FSSPars updates its field visibility before it is embedded in PC3.
                FSSPars.UpdateFDPVisibility()
                FillPanel(PC2, HWPars)
                FillPanel(PC3, FSSPars)
                FillPanel(PC4, AntennaPars)
                AntennaPars.RefreshView()

            Case "AIRPLANE"
                FillPanel(PC1, DynAirplane)
                ' For a transmitter SwitchIfic fills PC2, PC3 and PC4 itself. For a receiver it
                ' supplies the PC3 sub-form, and PC2 and PC4 are filled below.
                SwitchIfic()
                If isTransmitter = False Then
                    FillPanel(PC2, HWPars)
                    FillPanel(PC4, AntennaPars)
                    AntennaPars.RefreshView()
                End If

            Case "AIRBORNE"
                FillPanel(PC1, DynAirplane)
                FillPanel(PC2, HWPars)
                FillPanel(PC3, AirbornePars)
                FillPanel(PC4, AntennaPars)
                AntennaPars.RefreshView()

            ' All "NONE" variants, and any string not listed, leave the four panels empty.
            Case "NONE"

            Case "NONE (PS)"

            Case "NONE (Radar)"

            Case "NONE (FSS)"

            Case "NONE (Airborne)"
        End Select


    End Sub

    ''' <summary>
    ''' Can be called on its own after IficFlag changes. A receiver swaps only PC3, between LoopPars
    ''' and RXIficPars. A transmitter clears PC2 to PC4 and refills them the same way
    ''' UpdatePlayerForm does.
    ''' </summary>
    Public Sub SwitchIfic()
        If isTransmitter = False Then
            'LoopassIific
            PC3.Controls.Clear()
            If IficFlag = False Then
                FillPanel(PC3, LoopPars)
            Else
                FillPanel(PC3, RXIficPars)
            End If
        Else
            If isTransmitter = True Then
                PC3.Controls.Clear()
                PC4.Controls.Clear()
                PC2.Controls.Clear()
                If IficFlag = True Then
                    FillPanel(PC2, TXPars)
                    TXPars.SetIFICON()
                Else
                    FillPanel(PC2, TXPars)
                    TXPars.SetIFICOFF()
                    FillPanel(PC3, ModulationPars)
                    ModulationPars.Refreshview()
                    FillPanel(PC4, AntennaPars)
                    AntennaPars.RefreshView()
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Acts only when playerType is "SAT" or "EXT". Any other type changes nothing. True shows the
    ''' item and False hides it.
    ''' </summary>
    Public Sub EnableDisableMinRange(ByVal TrueOrFalse As Boolean, ByVal playerType As String)

        If TrueOrFalse = True Then
            If playerType = "SAT" Then
                DynSat.LCIMinRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            End If
            If playerType = "EXT" Then
                DynExt.LCIMinRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            End If
        Else
            If playerType = "SAT" Then
                DynSat.LCIMinRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
            If playerType = "EXT" Then
                DynExt.LCIMinRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If

        End If

    End Sub

End Class
