Public Class RTFManager

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        RichEditControl1.Document.Text = ""

        ' A monospace font keeps column-aligned report text lined up.
        RichEditControl1.Document.DefaultCharacterProperties.FontName = "Courier New"
        RichEditControl1.Document.DefaultCharacterProperties.FontSize = 8
    End Sub

End Class
