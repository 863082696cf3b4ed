''' <summary>
''' Shows a parameter sub-form for the chosen player type inside panel PC and reports that
''' sub-form's identifier. The sub-forms are created once with this form and reused:
''' UpdatePlayerForm empties the panel and embeds the one matching PlayerType, and GetID later reads
''' from that same instance. Edits to the identifier boxes raise UserInteraction("UpdateID").
''' </summary>
Public Class IRSubForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public DynSat As New SatDynSubFormVert
    Public DynGSO As New GSODynSubFormVertt
    Public DynExt As New ExtSatDynSubFormVert
    Public DynES As New ESDynSubFormVert
    Public DynFS As New IRFSSSubform
    Public EESSPars As New EESSParsSubForm
    Public DynHAPS As New HAPSAirshipDynForm

    Public PlayerType As String = ""
    Public InterfererNumber As Integer = 0


    Public Event UserInteraction(action As String)
    Public Sub UpdatePlayerForm(PlayerType_ As String, InterfererNumber_ As Integer)

        PlayerType = PlayerType_
        ' The stored number is one more than the argument, so 0 is kept as 1.
        InterfererNumber = InterfererNumber_ + 1

        PanelClear()

        Select Case PlayerType
            Case "SAT"
                FillPanel(PC, LCIPC, DynSat)

            Case "EXT"
                FillPanel(PC, LCIPC, DynExt)

            Case "ES"
                FillPanel(PC, LCIPC, DynES)

            Case "GSO"
                FillPanel(PC, LCIPC, DynGSO)

            Case "NONE (FS)"
                FillPanel(PC, LCIPC, DynFS)

            Case "HAPS AIRSHIP"
                FillPanel(PC, LCIPC, DynHAPS)

            ' These two types leave the panel empty.
            Case "NONE"

            Case "NONE (Mobile)"

            Case "NONE (EESS)"
                FillPanel(PC, LCIPC, EESSPars)

        End Select

    End Sub


    Private Sub PanelClear()

        ' Clear detaches the sub-forms without disposing them, so the same instances can be
        ' embedded again later.
        PC.Controls.Clear()

    End Sub

    Private Sub FillPanel(PC As DevExpress.XtraEditors.PanelControl, LCIPC As DevExpress.XtraLayout.LayoutControlItem,
                      frm As System.Windows.Forms.Form)

        ' A form must stop being top-level before it can be added as a child control.
        frm.TopLevel = False
        frm.Visible = True
        ' The size is taken once, so later panel resizes are not followed.
        frm.Size = PC.Size
        PC.Controls.Add(frm)

    End Sub

    Public Function GetID() As String

        ' Any type without a case below, such as "NONE (FS)", returns "N/A".
        Dim theID = "N/A"

        Select Case PlayerType

            Case "SAT"

                theID = DynSat.ID.Text

            Case "EXT"

                theID = DynExt.ExternalFile.Text

            Case "ES"

                theID = DynES.ID.Text

            Case "GSO"

                theID = DynGSO.ID.Text

            Case "HAPS AIRSHIP"

                theID = "HAPS Airship"

        End Select

        Return theID

    End Function

    ''' <summary>
    ''' These initializers need the Dyn fields above already created, which holds because field
    ''' initializers run in declaration order.
    ''' </summary>
    Public WithEvents IDSat As DevExpress.XtraEditors.TextEdit = DynSat.ID
    Public WithEvents IDES As DevExpress.XtraEditors.TextEdit = DynES.ID
    Public WithEvents IDExt As DevExpress.XtraEditors.TextEdit = DynExt.ExternalFile
    Public WithEvents IDGSO As DevExpress.XtraEditors.TextEdit = DynGSO.ID

    ''' <summary>
    ''' The external-file box reports every value change, while the other three boxes report only on
    ''' leaving.
    ''' </summary>
    Public Sub ID_Leave(sender As Object, e As EventArgs) Handles IDSat.Leave, IDGSO.Leave, IDES.Leave, IDExt.EditValueChanged

        RaiseEvent UserInteraction("UpdateID")

    End Sub

End Class
