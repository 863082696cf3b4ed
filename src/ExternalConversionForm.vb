''' <summary>
''' Lets the user pick an external orbit file, reads its time step, point count and format through
''' CheckExternalFileFormat, and interpolates it into a new file in the same folder.
''' LoadButton_Click sets StrFileName and FolderPath, which ComputeExtInfo and
''' InterpolateButton_Click then share. The isOEM field, passed to the format check, picks the
''' output extension. The Interpolate button is enabled only while the last file checked passed the
''' format check. After a conversion the form reloads the output file, so its fields describe the
''' new file, and closing only raises closeEvent with the window's name.
''' </summary>
Public Class ExternalConversionForm
    Public StrFileName As String
    Dim FolderPath As String
    Dim isOEM As Boolean

    'Events
    Public Event closeEvent(ByVal windowName As String)

    Public Sub New()
        InitializeComponent()
        ' Masks and defaults must be set before the first edit, since the EditValueChanged
        ' handlers validate these fields.
        initFormat()

        InterpolateButton.Enabled = False
    End Sub

    Private Sub initFormat()
        SetFormat(Duration, "#########0 h")
        SetFormat(OrbitPoints, "############0")
        SetFormat(TimeStep, "#####0 s")
        SetFormat(MaximumDuration, "#########0 h")
        SetFormat(InterpolationSteps, "##0 steps")

        setTooltip(MaximumDuration, "Duration", ">", "0 h")
        setTooltip(InterpolationSteps, "Interpolation", ">", "1")

        MaximumDuration.Text = "24"
        InterpolationSteps.Text = "2"

        NewName.Text = "InterpolatedFile"
    End Sub

    ''' <summary>
    ''' A True result from checkTextEditValue marks that field as failing, so the result is True
    ''' only when every field passes; the interpolation factor must exceed 1, the others 0.
    ''' </summary>
    Private Function CheckPars() As Boolean
        Dim check As Boolean = True

        If checkTextEditValue(OrbitPoints, ">", 0) Then check = False
        If checkTextEditValue(Duration, ">", 0) Then check = False
        If checkTextEditValue(TimeStep, ">", 0) Then check = False
        If checkTextEditValue(MaximumDuration, ">", 0) Then check = False
        If checkTextEditValue(InterpolationSteps, ">", 1) Then check = False

        Return check
    End Function

    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles LCILoad.Click, LoadButton.Click
        Dim openFileDialog1 As New OpenFileDialog()

        Dim userClickedOK As Boolean

        openFileDialog1.Title = "Open File Dialog"
        openFileDialog1.Filter = "External orbit file | *.*"
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = False


        ' When the user clicks OK, openFileDialog1.ShowDialog()
        ' returns DialogResult.OK and userClickedOK is set to True.
        ' Otherwise, userClickedOK is set to False.
        userClickedOK = (openFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK)

        If (userClickedOK) Then
            StrFileName = openFileDialog1.FileName

            ComputeExtInfo()

            ' The path is split on backslashes: the last piece is the file name and the rest is
            ' rejoined with a trailing "\" as the folder, e.g. "C:\data\orbit.oem" gives
            ' "orbit.oem" and "C:\data\".
            Dim temp As String() = openFileDialog1.FileName.Split("\".ToCharArray)
            ExternalFile.Text = temp(temp.Count - 1)

            FolderPath = ""
            Dim count As Integer = temp.Count - 2
            For i As Integer = 0 To count

                FolderPath = FolderPath + temp(i) + "\"

            Next
        End If

        openFileDialog1.Dispose()
    End Sub

    Private Sub ComputeExtInfo()

        Dim dt As Double
        Dim itimes As Integer

        Dim strDummy As String = ""
        Dim refepoch As DateTime


        ' On failure the message in strDummy is shown and the button is disabled, but the fields
        ' below are still written from whatever the check left.
        If CheckExternalFileFormat(StrFileName, refepoch, dt, itimes, isOEM, strDummy) Then
            InterpolateButton.Enabled = True
        Else
            Dim msg As New MsgPopUp(strDummy)
            msg.ShowDialog()
            msg.Dispose()
            InterpolateButton.Enabled = False
        End If

        ' Duration in hours spans itimes-1 intervals of dt seconds, e.g. 60 s with 61 points gives
        ' 3600 s, shown as 1 h.
        Duration.Text = CInt(dt * (itimes - 1) / 3600).ToString
        TimeStep.Text = dt.ToString
        OrbitPoints.Text = itimes.ToString
    End Sub

    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles OrbitPoints.EditValueChanged, Duration.EditValueChanged, TimeStep.EditValueChanged, MaximumDuration.EditValueChanged, InterpolationSteps.EditValueChanged

        CheckPars()

    End Sub

    Private Sub InterpolateButton_Click(sender As Object, e As EventArgs) Handles InterpolateButton.Click

        Dim NewFile As String = NewName.Text
        Dim Nsteps As Integer = CInt(TextBoxToDouble(InterpolationSteps.Text))
        Dim maxDur As Double = TextBoxToDouble(MaximumDuration.Text)
        Dim msg As MsgPopUp

        ' These warnings do not stop the method; the combined test before ExternalConversion
        ' repeats the same conditions and skips the conversion when any of them fails.
        If Nsteps < 2 Then
            msg = New MsgPopUp("WARNING!" & vbCrLf & "Please choose an interpolation factor > 1")
            msg.ShowDialog()
            msg.Dispose()
        End If

        If maxDur = 0 Then
            msg = New MsgPopUp("WARNING!" & vbCrLf & "Please choose a duration > 0")
            msg.ShowDialog()
            msg.Dispose()
        End If

        If NewFile = "" Then
            msg = New MsgPopUp("WARNING!" & vbCrLf & "Please choose a new filename")
            msg.ShowDialog()
            msg.Dispose()
        End If

        If NewFile = ExternalFile.Text Then
            msg = New MsgPopUp("WARNING!" & vbCrLf & "Please choose a different filename")
            msg.ShowDialog()
            msg.Dispose()
        End If

        If Not isOEM Then
            FixExtension(NewFile, "OUT")
        End If

        If isOEM Then
            FixExtension(NewFile, "OEM")
        End If

        ' The requested duration is capped at the loaded file's duration, e.g. 24 h asked of a 10
        ' h file becomes 10 h.
        If maxDur > TextBoxToDouble(Duration.Text) Then maxDur = TextBoxToDouble(Duration.Text)

        If Nsteps > 1 And maxDur > 0 And NewFile <> "" And NewFile <> ExternalFile.Text Then
            ExternalConversion(StrFileName, FolderPath + NewFile, Nsteps, maxDur)
            msg = New MsgPopUp("External file conversion completed succesfully" & vbCrLf & vbCrLf & "Input: " & ExternalFile.Text & vbCrLf & "Output: " & NewFile)
            msg.ShowDialog()
            msg.Dispose()

            ' Pointing StrFileName at the output means a further conversion starts from the
            ' interpolated file, not the original.
            StrFileName = FolderPath + NewFile

            'Update form info about external file
            ComputeExtInfo()
            ExternalFile.Text = NewFile
        End If

    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        RaiseEvent closeEvent("EXTERNALCONVERSION")
    End Sub

    Private Sub TimeStep_EditValueChanged(sender As Object, e As EventArgs) Handles TimeStep.EditValueChanged

    End Sub
End Class
