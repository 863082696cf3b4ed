''' <summary>
''' Answers the modal dialogs that the program's handlers open (message boxes, file dialogs, the
''' program's own pop-ups) while a test drives a form: a timer on the UI thread hands each new
''' dialog to the test's answer.
''' </summary>
Public Class DialogAnswerer
    Implements IDisposable

    Private ReadOnly Timer As New Timer With {.Interval = 50}
    Private ReadOnly Answered As New HashSet(Of Form)
    ''' <summary>The text shown by each dialog answered, in order.</summary>
    Public ReadOnly Seen As New List(Of String)

    Public Sub New(answer As Action(Of Form))
        ' Mono's file dialog opens on the desktop folder when the folder it last showed is gone, and where the desktop
        ' is missing too it warns in a message box of its own, inside the test's answer.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        AddHandler Timer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form)().ToList()
                    If dialog.Visible AndAlso dialog.Modal AndAlso Answered.Add(dialog) Then
                        Seen.Add(AllText(dialog))
                        answer(dialog)
                    End If
                Next
            End Sub
        Timer.Start()
    End Sub

    ''' <summary>Presses the first button whose caption is one of the given ones (ignoring "&amp;").</summary>
    Public Shared Sub Press(dialog As Form, ParamArray captions As String())
        Dim button = AllControls(dialog).OfType(Of Button)().FirstOrDefault(Function(b) captions.Contains(b.Text.Replace("&", "")))
        If button Is Nothing Then Throw New InvalidOperationException("No button " & String.Join("/", captions) & " in " & AllText(dialog))
        button.PerformClick()
    End Sub

    ''' <summary>Types a full path into a file dialog and confirms it.</summary>
    Public Shared Sub ChooseFile(dialog As Form, path As String)
        AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        Press(dialog, "Open", "Save")
    End Sub

    Public Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Public Shared Function AllText(dialog As Form) As String
        Return dialog.Text & ": " & String.Join(" | ", AllControls(dialog).Select(Function(c) c.Text).Where(Function(t) t <> ""))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer.Dispose()
    End Sub
End Class
