Public Class MsgPopUp

    Public Sub New(textobj As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TextLabel.Text = textobj
        ' Clicking OK then closes the dialog and ShowDialog returns Yes.
        ButtonOK.DialogResult = DialogResult.Yes

    End Sub
End Class
