''' <summary>
''' Dialog that shows a message whose three buttons give the dialog result Ignore, Yes or Abort,
''' with a details memo kept hidden until asked for.
''' </summary>
Public Class SetupMgMMessageBox


    Public Sub New(textObj As String, MemoString As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        TextLabel.Text = textObj
        Button1.DialogResult = DialogResult.Ignore
        Button2.DialogResult = DialogResult.Yes
        CancelBtn.DialogResult = DialogResult.Abort
        LCIMemo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        MemoEdit1.Text = MemoString
    End Sub
    Private Sub DetailsBtn_Click(sender As Object, e As EventArgs) Handles DetailsBtn.Click
        ' Hiding the details button's own layout item makes the reveal one-way, since no code here
        ' hides the memo again.
        LCIDetailsBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIMemo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
    End Sub
End Class
