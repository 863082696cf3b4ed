''' <summary>
''' Hosts the input sub-forms for one interferer and embeds them in four panels chosen by the player
''' type. UpdatePlayerForm empties the panels, then puts a type-specific dynamics sub-form in the
''' first, transmitter parameters in the second, modulation or IFIC parameters in the third and
''' antenna parameters in the fourth. The sub-forms are created once with the form and reused on
''' every switch. IficFlag, through SwitchIfic, picks the third panel's content, and the two IFIC
''' update methods convert between transmitter power and power density using the symbol rate. Edits
''' to any ID box raise UserInteraction with "UpdateID".
''' </summary>
Public Class ITSubForm
    Public DynSat As New SatDynSubForm
    Public DynGSO As New GSODynSubForm
    Public DynExt As New ExtSatDynSubForm
    Public DynES As New ESDynSubForm
    Public DynFS As New ITFSSDynSubForm
    Public DynMobile As New ITMobileDynSubForm
    Public DynHAPS As New HAPSDynSubForm

    Public AntennaPars As New AntennaSubForm
    Public TXPars As New TXparsITSubForm
    Public ModulationPars As New ModulationSubForm2
    Public IficPars As New IficParsITSubForm
    ''' <summary>
    ''' Only the SAT, EXT, ES and GSO branches read this flag, through SwitchIfic; every other
    ''' branch resets it to False.
    ''' </summary>
    Public IficFlag As Boolean = False

    Dim PlayerType As String = ""
    Public InterfererNumber As Integer = 0

    Public Event UserInteraction(ByVal action As String)

    Public Sub New()
        ' These WithEvents fields point at ID controls owned by the sub-forms, so the Handles
        ' clause of IDSat_Leave receives events from those sub-forms. For EXT the external-file
        ' box stands in the ID role.
        IDSat = DynSat.ID
        IDES = DynES.ID
        IDFS = DynFS.ID
        IDHaps = DynHAPS.ID
        IDMobile = DynMobile.ID
        IDExt = DynExt.ExternalFile
        IDGSO = DynGSO.ID

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DynSat.LCIMinRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    End Sub

    Public Sub UpdatePlayerForm(ByVal PlayerType_ As String, ByVal InterfererNumber_ As Integer)
        PlayerType = PlayerType_
        ' Stored one-based, so an argument of 0 labels the antenna form "INTERFERER-1".
        InterfererNumber = InterfererNumber_ + 1
        ' FillPanel only adds controls, so the panels must be emptied first or the previous
        ' player's sub-forms would remain.
        PanelClear()
        Select Case PlayerType
            ' This is the only branch that keeps the current IficFlag. ModulationPars is added to
            ' PC3 here, then SwitchIfic clears PC3 and re-adds either it or IficPars.
            Case "SAT", "EXT", "ES", "GSO"
                If PlayerType = "SAT" Then FillPanel(PC1, LCIPC1, DynSat)
                If PlayerType = "EXT" Then FillPanel(PC1, LCIPC1, DynExt)
                If PlayerType = "ES" Then FillPanel(PC1, LCIPC1, DynES)
                If PlayerType = "GSO" Then FillPanel(PC1, LCIPC1, DynGSO)
                FillPanel(PC2, LCIPC2, TXPars)
                FillPanel(PC3, LCIPC3, ModulationPars)
                ModulationPars.RefreshView()
                FillPanel(PC4, LCIPC4, AntennaPars)
                AntennaPars.RefreshView()
                TXPars.Init(PlayerType)

                Call SwitchIfic()
                ModulationPars.LCIButton.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

            Case "FS"
                IficFlag = False
                FillPanel(PC1, LCIPC1, DynFS)
                FillPanel(PC2, LCIPC2, TXPars)
                FillPanel(PC3, LCIPC3, ModulationPars)
                ModulationPars.RefreshView()
                FillPanel(PC4, LCIPC4, AntennaPars)
                AntennaPars.RefreshView()
                TXPars.Init("FS")
                TXPars.setIFICmode(IficFlag)
                ModulationPars.LCIButton.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

            ' "NONE" leaves all four panels empty. An unrecognised type does the same, but the
            ' antenna label below is still set.
            Case "NONE"

            Case "MOBILE"
                IficFlag = False
                FillPanel(PC1, LCIPC1, DynMobile)
                FillPanel(PC2, LCIPC2, TXPars)
                FillPanel(PC3, LCIPC3, ModulationPars)
                ModulationPars.RefreshView()
                FillPanel(PC4, LCIPC4, AntennaPars)
                AntennaPars.RefreshView()
                TXPars.Init("MOBILE")
                TXPars.setIFICmode(IficFlag)
                ModulationPars.LCIButton.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Case "HAPS"
                IficFlag = False
                FillPanel(PC1, LCIPC1, DynHAPS)
                FillPanel(PC2, LCIPC2, TXPars)
                FillPanel(PC3, LCIPC3, ModulationPars)
                ModulationPars.RefreshView()
                FillPanel(PC4, LCIPC4, AntennaPars)
                AntennaPars.RefreshView()
                TXPars.Init("HAPS")
                TXPars.setIFICmode(IficFlag)
                ModulationPars.LCIButton.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Case "EESS"
                IficFlag = False
                FillPanel(PC1, LCIPC1, DynSat)
                FillPanel(PC2, LCIPC2, TXPars)
                FillPanel(PC3, LCIPC3, ModulationPars)
                ModulationPars.RefreshView()
                FillPanel(PC4, LCIPC4, AntennaPars)
                AntennaPars.RefreshView()
                TXPars.Init("EESS")
                TXPars.setIFICmode(IficFlag)
                ModulationPars.LCIButton.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End Select
        ' This runs for every player type, including "NONE".
        AntennaPars.UDAformObj.LabelTop.Text = "INTERFERER-" + InterfererNumber.ToString() + " " + "USER-DESIGN ANTENNA"
    End Sub
    Private Sub PanelClear()
        PC4.Controls.Clear()
        PC3.Controls.Clear()
        PC2.Controls.Clear()
        PC1.Controls.Clear()
    End Sub
    ''' <summary>
    ''' A Form must have TopLevel set to False before it can be added as a child control. Its size
    ''' is copied from the panel once, so a later panel resize does not reach it.
    ''' </summary>
    Private Sub FillPanel(ByVal PC As DevExpress.XtraEditors.PanelControl, ByVal LCIPC As DevExpress.XtraLayout.LayoutControlItem, ByVal frm As Form)
        frm.TopLevel = False
        frm.Visible = True
        frm.Size = PC.Size
        PC.Controls.Add(frm)
    End Sub

    ''' <summary>
    ''' Only PC3 is swapped. In IFIC mode the power density is recomputed from the current
    ''' transmitter power, so the shown value matches it.
    ''' </summary>
    Public Sub SwitchIfic()
        PC3.Controls.Clear()

        If IficFlag = False Then
            FillPanel(PC3, LCIPC3, ModulationPars)
            TXPars.setIFICmode(IficFlag)
        ElseIf IficFlag = True Then
            FillPanel(PC3, LCIPC3, IficPars)
            TXPars.setIFICmode(IficFlag)
            Call UpdateIFICPowerDensity()
        End If


    End Sub

    ''' <summary>
    ''' Only SAT and EXT have a min-range item; other player types are ignored.
    ''' </summary>
    Public Sub EnableDisableMinRange(TrueOrFalse As Boolean, PlayerType As String)
        If TrueOrFalse = True Then
            If PlayerType = "SAT" Then DynSat.LCIMinRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            If PlayerType = "EXT" Then DynExt.LCIMinRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        ElseIf TrueOrFalse = False Then
            If PlayerType = "SAT" Then DynSat.LCIMinRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            If PlayerType = "EXT" Then DynExt.LCIMinRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

    End Sub

    ''' <summary>
    ''' Returns an empty string for "NONE" or an unrecognised type. EESS shares the SAT dynamics
    ''' sub-form, so it reads the same box.
    ''' </summary>
    Public Function GetID() As String
        Dim ID As String = ""
        Select Case PlayerType
            Case "SAT", "EESS"
                ID = DynSat.ID.Text
            Case "GSO"
                ID = DynGSO.ID.Text
            Case "EXT"
                ID = DynExt.ExternalFile.Text
            Case "ES"
                ID = DynES.ID.Text
            Case "FS"
                ID = DynFS.ID.Text
            Case "MOBILE"
                ID = DynMobile.ID.Text
            Case "HAPS"
                ID = DynHAPS.ID.Text
        End Select
        Return ID
    End Function

    ''' <summary>
    ''' The frequency is read from the transmitter sub-form whatever the player type is.
    ''' </summary>
    Public Function GetFrequency() As Double
        Return TextBoxToDouble(TXPars.Frequency.Text)
    End Function

    Public WithEvents IDSat As DevExpress.XtraEditors.TextEdit

    Public WithEvents IDES As DevExpress.XtraEditors.TextEdit
    Public WithEvents IDFS As DevExpress.XtraEditors.TextEdit
    Public WithEvents IDHaps As DevExpress.XtraEditors.TextEdit
    Public WithEvents IDMobile As DevExpress.XtraEditors.TextEdit
    Public WithEvents IDExt As DevExpress.XtraEditors.TextEdit
    Public WithEvents IDGSO As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' One handler serves all ID boxes. The external-file box fires on every value change, not on
    ''' leaving it.
    ''' </summary>
    Public Sub IDSat_Leave(sender As Object, e As EventArgs) Handles IDSat.Leave,
        IDES.Leave,
        IDFS.Leave,
        IDHaps.Leave,
        IDMobile.Leave,
        IDExt.EditValueChanged,
        IDGSO.Leave
        RaiseEvent UserInteraction("UpdateID")
    End Sub

    Public Sub UpdateIFICPowerDensity()
        Try
            Dim TXPower As Double = TextBoxToDouble(TXPars.TXPower.Text)
            Dim SRate As Double = TextBoxToDouble(TXPars.SymbolRate.Text)
            ' Density equals power minus 10·log10(symbol rate) minus 30. For example, 10 dBW with
            ' a symbol rate of 1000000 gives 10 − 60 − 30 = −80.000 dBW/Hz. The format adds the
            ' unit text. Any exception is swallowed and leaves the box unchanged.
            IficPars.TXIFICPowerDensity.Text = (TXPower - 10.0# * Math.Log10(SRate) - 30.0#).ToString("###0.000 dBW/Hz")
        Catch ex As Exception

        End Try
    End Sub

    Public Sub UpdateIFICPower()
        Try
            ' Outside IFIC mode the power box is left as the user typed it.
            If IficFlag = True Then

                Dim SRate As Double = TextBoxToDouble(TXPars.SymbolRate.Text)
                Dim IFICpower As Double = TextBoxToDouble(IficPars.TXIFICPowerDensity.Text)
                ' This is the inverse of UpdateIFICPowerDensity. For example, −80 dBW/Hz with a
                ' symbol rate of 1000000 gives −80 + 60 + 30 = 10.000 dBW. The density text
                ' carries its unit suffix, so its parsing depends on TextBoxToDouble.
                TXPars.TXPower.Text = (IFICpower + 10.0 * Math.Log10(SRate) + 30.0).ToString("##0.000 dBW")

            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
