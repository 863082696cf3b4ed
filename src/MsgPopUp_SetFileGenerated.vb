' Shows a dialog listing the names of generated files, and lets the user open their folder or
' launch each file. The file list comes from addFile or addFiles. Both buttons read that list, and
' any failure shows the hidden warning row.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraLayout

Public Class MsgPopUp_SetFileGenerated
    'Variables 
    Private fileList As New List(Of String)



    Public Sub New()
        ' Cet appel est requis pour le concepteur.
        InitializeComponent()

        ' Marks the OK button as the dialog's result, so a modal ShowDialog closes with
        ' DialogResult.OK.
        OKBtn.DialogResult = DialogResult.OK
        Me.Text = "Export Message"

    End Sub

    Public Sub addFile(filename As String)
        ' Hides any earlier warning.
        LCILabel.Visibility = Utils.LayoutVisibility.Never

        fileList.Add(filename)
        ' The memo is rebuilt from the whole list on each call. After two calls it shows both
        ' names, then the closing line once.
        MemoEdit1.Text = ""
        For i = 0 To fileList.Count - 1
            MemoEdit1.Text = MemoEdit1.Text + GetFilenameFromFilePath(fileList(i)) + Chr(13) + Chr(10)
        Next
        MemoEdit1.Text = MemoEdit1.Text + Chr(13) + Chr(10) + "succesfully created"

    End Sub

    Public Sub addFiles(ByRef _fileList As List(Of String))
        LCILabel.Visibility = Utils.LayoutVisibility.Never

        ' The form now holds the caller's list object, so later addFile calls also append to the
        ' caller's list.
        fileList = _fileList
        ' With zero files, neither header is written and the loop adds nothing, so the memo keeps
        ' its previous text.
        If fileList.Count = 1 Then
            MemoEdit1.Text = fileList.Count.ToString + " SETFILE GENERATED:" + Chr(13) + Chr(10) + Chr(13) + Chr(10)
        End If
        If fileList.Count > 1 Then
            MemoEdit1.Text = fileList.Count.ToString + " SETFILES GENERATED:" + Chr(13) + Chr(10) + Chr(13) + Chr(10)
        End If
        For i = 0 To fileList.Count - 1
            MemoEdit1.Text = MemoEdit1.Text + GetFilenameFromFilePath(fileList(i)) + Chr(13) + Chr(10)
        Next

    End Sub

    Private Sub FolderBtn_Click(sender As Object, e As EventArgs) Handles FolderBtn.Click
        Try
            ' Only the first file's folder is opened. An empty list throws here, and the Catch
            ' shows the warning.
            Dim folder As String = GetFolderFromFilePath(fileList(0))
            If folder = "" Then
                folder = HomeFolder
            End If
            System.Diagnostics.Process.Start("explorer.exe", folder)
        Catch ex As Exception
            LCILabel.Visibility = Utils.LayoutVisibility.Always
            WarningLabel.Text = "An error occurred when trying to open the output folder!"
        End Try

    End Sub

    Private Sub FileBtn_Click(sender As Object, e As EventArgs) Handles FileBtn.Click
        Try
            For i = 0 To fileList.Count - 1
                System.Diagnostics.Process.Start(fileList(i))
                ' Waits half a second between launches. The first failure stops the remaining
                ' files from opening.
                Threading.Thread.Sleep(500)
            Next
        Catch ex As Exception
            LCILabel.Visibility = Utils.LayoutVisibility.Always
            WarningLabel.Text = "An error occurred when trying to open the output file!"
        End Try
    End Sub

End Class
