' Loads an external orbit file, reads its epoch, time step and point count, and shows them with
' the derived duration. The constructor sets display formats and starting values. The load button
' stores the chosen path in StrFileName and then calls ComputeExtInfo, which reads whatever path
' that field holds, so StrFileName must be set before any call to it. Edits to the minimum range
' or ID rerun the parameter check.
Imports System.IO

Public Class ExtSatDynSubForm
    Public StrFileName As String
    Public Sub New()
        InitializeComponent()
        initFormat()
    End Sub
    Private Sub initFormat()
        SetFormat(Duration, "#########0 h")
        SetFormat(OrbitPoints, "############0")
        SetFormat(TimeStep, "#####0 s")
        SetFormatTime(EpochTime, "HH:mm:ss")
        SetFormatDate(EpochDate, "dd/MM/yyyy")
        SetFormat(MinimumRange, "######0.0000 km")

        ' Starting values are today's date at midnight, a placeholder ID and a minimum range of
        ' zero.
        EpochDate.DateTime = Date.Today : EpochTime.Text = "00:00:00" : ID.Text = "New Spacecraft" : MinimumRange.Text = 0.ToString
        ID.ToolTip = "The ID shall be shorten than " + MaxIDLength.ToString + " characters"

        setTooltip(MinimumRange, "Minimum range", ">=", "0 km")

    End Sub
    Private Function CheckPars() As Boolean


        Dim noerror As Boolean = True
        ' Any negative minimum range makes the check return False.
        If checkTextEditValue(MinimumRange, ">=", 0) = False Then noerror = False


        Return noerror
    End Function
    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles LoadButton.Click
        Dim ExternalOpenFileDialog As New OpenFileDialog()

        ' Set the dialog title
        ExternalOpenFileDialog.Title = "Open File Dialog"
        ExternalOpenFileDialog.Filter = "External orbit file | *.*"

        ExternalOpenFileDialog.FilterIndex = 2

        ExternalOpenFileDialog.RestoreDirectory = False

        ' Show the dialog to the user and wait
        ' for a response
        If ExternalOpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then ' Display file name if [OK] was pressed


            StrFileName = ExternalOpenFileDialog.FileName

            ComputeExtInfo()
        End If
    End Sub
    Public Sub ComputeExtInfo()
        Dim timestamp As Date, TimeStep As Double, OrbitPoints As Integer, SimDuration As Double
        Dim epochPresent As Boolean = False, StrError As String, strLine As String(), ExtFilename As String
        ' If the file carries its own epoch, the epoch fields are filled from it and locked;
        ' otherwise they stay editable for the user.
        If CheckExternalFileFormat(StrFileName, timestamp, TimeStep, OrbitPoints, epochPresent, StrError) Then '[1] standard external LEO satellite format
            If epochPresent Then
                EpochDate.DateTime = timestamp
                EpochTime.Text = timestamp.ToString("HH:mm:ss")
                EpochDate.Enabled = False
                EpochTime.Enabled = False
            Else
                EpochDate.Enabled = True
                EpochTime.Enabled = True
            End If
            ' N points span N-1 steps, so 61 points at 60 s give 60*60/3600 = 1 h.
            SimDuration = (OrbitPoints - 1) * TimeStep / 3600 '[h]

            Duration.Text = SimDuration.ToString
            Me.TimeStep.Text = TimeStep.ToString
            Me.OrbitPoints.Text = OrbitPoints.ToString
            ' Only the text after the last backslash is shown; a path with no backslash is shown
            ' whole.
            strLine = StrFileName.Split("\".ToCharArray)
            ExtFilename = strLine(strLine.Count - 1)
            ExternalFile.Text = ExtFilename
            SetWarningField(True, ExternalFile)
        Else
            ' On a bad file the message from the format check is shown, then the field is flagged
            ' and its text replaced.
            Dim FileErrorMsgPopUp As New MsgPopUp(StrError) : FileErrorMsgPopUp.ShowDialog() : FileErrorMsgPopUp.Dispose()
            SetWarningField(False, ExternalFile)
            ExternalFile.Text = "WARNING!  Please load a correct file"
        End If

    End Sub
    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles MinimumRange.EditValueChanged, ID.EditValueChanged
        CheckPars()
    End Sub
End Class
