''' <summary>
''' Shows the margin table that the statistics pages build for the checked markers. The table is
''' laid out in padded columns, so it is shown read-only in a fixed-width font.
''' </summary>
Public Class MarginPopUp

    Public Sub New(textobj As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MarginText.Text = textobj
        ' Clicking OK then closes the dialog and ShowDialog returns Yes.
        ButtonOK.DialogResult = DialogResult.Yes

    End Sub
End Class
