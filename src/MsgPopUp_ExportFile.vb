''' <summary>
''' Dialog that reports exported files: each addFile call appends a path and rebuilds the label from
''' the whole list, and the two buttons open either the first file's folder in Explorer or every
''' listed file, showing any exception in WarningLabel instead of failing.
''' </summary>
Public Class MsgPopUp_ExportFile

    Dim fileList As New List(Of String)


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        OKBtn.DialogResult = DialogResult.OK

        Me.Text = "Export Message"
    End Sub

    Public Sub addFile(filename As String)
        fileList.Add(filename)
        ' The label is cleared and rebuilt from the full list, so each name appears only once.
        TextLabel.Text = ""
        For i As Integer = 0 To fileList.Count - 1
            TextLabel.Text += GetFilenameFromFilePath(fileList.Item(i)) & vbCrLf
        Next
        TextLabel.Text += vbCrLf & "SUCCESFULLY CREATED"
    End Sub

    Private Sub FolderBtn_Click(sender As Object, e As EventArgs) Handles FolderBtn.Click
        Try
            ' If no files were added, Item(0) throws and the warning is shown.
            Dim outputFolder As String = GetFolderFromFilePath(fileList.Item(0))
            If outputFolder = "" Then
                outputFolder = HomeFolder
            End If
            System.Diagnostics.Process.Start("explorer.exe", outputFolder)
        Catch ex As Exception
            WarningLabel.Text = "An error occurred when trying to open the output folder!"
        End Try
    End Sub

    Private Sub FileBtn_Click(sender As Object, e As EventArgs) Handles FileBtn.Click
        Try
            For i As Integer = 0 To fileList.Count - 1
                ' A failure here ends the loop, so the files after it are not opened.
                System.Diagnostics.Process.Start(fileList.Item(i))
            Next
        Catch ex As Exception
            WarningLabel.Text = "An error occurred when trying to open the output file!"
        End Try
    End Sub

End Class
