''' <summary>
''' Collects a filter order and a relative frequency in a dialog. The constructor sets display
''' formats, default values and tooltips, and every edit of either field reruns the checks, enabling
''' the accept button only when both values pass.
''' </summary>
Public Class ButterworthFilterForm
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        initFormat()
        ' Accepting closes the dialog with Yes rather than OK, so the caller must test for Yes.
        Me.AcceptData.DialogResult = DialogResult.Yes
        Me.CancelButton.DialogResult = DialogResult.Cancel

    End Sub

    Private Sub initFormat()
        SetFormat(Me.Order, "0")
        SetFormat(Me.Frequency, "0.0")

        Me.Order.Text = "1"
        Me.Frequency.Text = "0.9"

        setTooltip(Me.Order, "Butterworth order", ">", "0")
        setTooltip(Me.Frequency, "Relative frequency", "<>=", "0", "1")
    End Sub

    Private Sub FrequencyOrder_EditValueChanged(sender As Object, e As EventArgs) Handles Frequency.EditValueChanged, Order.EditValueChanged

        If Not CheckPars() Then
            Me.AcceptData.Enabled = False
            Exit Sub
        Else
            Me.AcceptData.Enabled = True
        End If

    End Sub
    Private Function CheckPars() As Boolean
        ' Both checks always run, and a failure in either one makes the result False.
        Dim b As Boolean = True
        If checkTextEditValue(Me.Order, ">", 0) = False Then
            b = False
        End If
        If checkTextEditValue(Me.Frequency, "<>=", 0, 1) = False Then
            b = False
        End If
        Return b
    End Function

End Class
