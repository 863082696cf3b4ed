''' <summary>
''' A settings subform where five check buttons choose one distribution and a Kdist field, limited
''' to 0 to 1, is editable only under the manual option. The constructor runs SetDefault after
''' designer setup, so the form opens with Terrestrial and Uniform checked and Kdist formatted and
''' filled. The shared CheckedChanged handler keeps the five buttons exclusive. CheckPars enables or
''' greys out Kdist and validates it, and it runs on every Kdist edit and every ManualDist change.
''' </summary>
Public Class IRFSSSubform
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetDefault()
    End Sub

    Public Sub SetDefault()
        Terrestrial.Checked = True

        Uniform.Checked = True

        FormatAndConstantModule.SetFormat(Kdist, "0.0")
        FormatAndConstantModule.setTooltip(Kdist, "K", "<>=", "0", "1")

        ' Starts at 1, the top of the 0 to 1 range used by the tooltip and by CheckPars.
        Kdist.Text = "1"


    End Sub

    Private Sub Distribution_CheckedChanged(sender As Object, e As EventArgs) Handles Uniform.CheckedChanged, Squared.CheckedChanged, Linear.CheckedChanged, Gaussian.CheckedChanged, ManualDist.CheckedChanged

        Dim sender1 As DevExpress.XtraEditors.CheckButton
        ' DirectCast throws if this handler is ever wired to a control that is not a CheckButton.
        sender1 = DirectCast(sender, DevExpress.XtraEditors.CheckButton)


        ' Cases match the control's Name, so renaming a button in the designer stops its case from
        ' running.
        Select Case sender1.Name

            Case "Uniform"


                If Uniform.Checked = True Then
                    ' Each uncheck re-raises this handler, and that button's Else branch
                    ' re-enables it. Only the checked button stays disabled, so clicking it again
                    ' cannot clear the choice.
                    Gaussian.Checked = False
                    Linear.Checked = False
                    Squared.Checked = False
                    ManualDist.Checked = False
                    Uniform.Enabled = False
                Else
                    Uniform.Enabled = True
                End If

            Case "Gaussian"


                If Gaussian.Checked = True Then
                    Uniform.Checked = False
                    Linear.Checked = False
                    Squared.Checked = False
                    ManualDist.Checked = False
                    Gaussian.Enabled = False
                Else
                    Gaussian.Enabled = True
                End If
            Case "Linear"


                If Linear.Checked = True Then
                    Gaussian.Checked = False
                    Uniform.Checked = False
                    Squared.Checked = False
                    ManualDist.Checked = False
                    Linear.Enabled = False
                Else
                    Linear.Enabled = True
                End If
            Case "Squared"


                If Squared.Checked = True Then
                    Gaussian.Checked = False
                    Linear.Checked = False
                    Uniform.Checked = False
                    ManualDist.Checked = False
                    Squared.Enabled = False
                Else
                    Squared.Enabled = True
                End If
            Case "ManualDist"


                If ManualDist.Checked = True Then
                    Gaussian.Checked = False
                    Linear.Checked = False
                    Squared.Checked = False
                    Uniform.Checked = False
                    ManualDist.Enabled = False
                Else
                    ManualDist.Enabled = True
                End If

        End Select

    End Sub

    Private Function CheckPars() As Boolean
        CheckPars = True


        If ManualDist.Checked Then
            Kdist.Enabled = True
            ' Fails for a value outside 0 to 1 under the "<>=" rule.
            If Not FormatAndConstantModule.checkTextEditValue(Kdist, "<>=", 0, 1) Then CheckPars = False
        Else
            Kdist.Enabled = False
            FormatAndConstantModule.SetWarningField(True, Kdist)
        End If

    End Function

    Private Sub Kdist_EditValueChanged(sender As Object, e As EventArgs) Handles Kdist.EditValueChanged, ManualDist.CheckedChanged

        Call CheckPars()
    End Sub
End Class
