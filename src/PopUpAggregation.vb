''' <summary>
''' Dialog whose buttons each close it with a different result, so the caller can tell which option
''' was chosen.
''' </summary>
Public Class PopUpAggregation


    Public Sub New()
        InitializeComponent()
        ' In a modal form, clicking a button with a DialogResult closes the form and ShowDialog
        ' returns that value.
        ButtonAggregation.DialogResult = DialogResult.Yes
        ButtonStandard.DialogResult = DialogResult.Ignore
        ButtonSubset.DialogResult = DialogResult.OK
        SetFormat(StartDay, "###0")
        SetFormat(EndDay, "###0")
        StartDay.Text = CStr(0)
    End Sub

End Class
