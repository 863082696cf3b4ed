''' <summary>
''' Popup dialog that shows text in a memo. Its OK button closes it with DialogResult Yes.
''' </summary>
Public Class SimpleMemoPopUp
    Public Sub New()
        Me.InitializeComponent()
        OKBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
    End Sub

    Public Sub subsetSummary(subsetList As List(Of String))

        Me.Text = "Subset Summary"
        ' Assigning here rather than appending clears any earlier text. An empty list leaves only
        ' the header, and each subset adds its own line plus a blank one.
        MemoEdit11.Text = "The following subsets have been automatically generated" & vbNewLine & vbNewLine
        For i As Integer = 0 To subsetList.Count - 1
            MemoEdit11.Text &= subsetList(i) & vbNewLine & vbNewLine
        Next
    End Sub

End Class
