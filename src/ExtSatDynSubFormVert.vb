' Collects the settings for a spacecraft whose orbit comes from an external file, with display
' formats and defaults applied once at construction. Loading a file stores its path in
' StrFileName, then ComputeExtInfo checks the file and fills the epoch, time step, point count and
' duration from what the check returns. If the check also sets its flag, the file's epoch is shown
' and the epoch inputs are locked; otherwise they stay editable. Edits to the minimum range are
' re-validated as they happen.
Imports DevExpress.XtraRichEdit.Model
Imports DXApplication5.FormatAndConstantModule
Imports DXApplication5.ExternalFileHandlerModule

Public Class ExtSatDynSubFormVert
    ''' <summary>
    ''' Set by LoadButton_Click and read by ComputeExtInfo; being public, a caller can set it before
    ''' calling ComputeExtInfo directly.
    ''' </summary>
    Public StrFileName As String
    Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, since the formatting and default values are applied to
        ' controls it creates.
        initFormat()
    End Sub

    Private Sub initFormat()

        'initializes format of the inputs

        'formatting inputs
        FormatAndConstantModule.SetFormat(Me.Duration, "#########0 h")
        FormatAndConstantModule.SetFormat(Me.OrbitPoints, "############0")
        FormatAndConstantModule.SetFormat(Me.TimeStep, "#####0 s")

        FormatAndConstantModule.SetFormatTime(Me.EpochTime, "HH:mm:ss")
        FormatAndConstantModule.SetFormatDate(Me.EpochDate, "dd/MM/yyyy")

        FormatAndConstantModule.SetFormat(Me.MinimumRange, "######0.0000 km")


        Me.EpochDate.DateTime = DateTime.Today
        Me.EpochTime.Text = "00:00:00"
        Me.ID.Text = "New Spacecraft"
        Me.MinimumRange.Text = 0.ToString

        'tooltip
        Me.ID.ToolTip = "The ID shall be shorten than " & FormatAndConstantModule.MaxIDLength.ToString & " characters"
        FormatAndConstantModule.setTooltip(Me.MinimumRange, "Minimum range", ">=", "0 km")
    End Sub
    ''' <summary>
    ''' The result starts True and is cleared only when the minimum range fails the &gt;= 0 check.
    ''' </summary>
    Private Function CheckPars() As Boolean

        'This function checks validity of input values:
        'no empty fields (and numerical if needed) 
        'positive fields

        CheckPars = True

        'minimum range must not be negative
        If checkTextEditValue(Me.MinimumRange, ">=", 0) = False Then CheckPars = False

    End Function

    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles LoadButton.Click
        Dim ofd As New OpenFileDialog
        ofd.Title = "Open File Dialog"
        ofd.Filter = "External orbit file | *.*"
        ofd.FilterIndex = 2
        ofd.RestoreDirectory = False

        If ofd.ShowDialog() = DialogResult.OK Then
            Me.StrFileName = ofd.FileName
            Me.ComputeExtInfo()
        End If
    End Sub

    Public Sub ComputeExtInfo()
        Dim TimeStep As Double
        Dim NoOfLines As Integer
        Dim AbortFlag As Boolean = False
        Dim EpochDateTime As DateTime
        Dim AbortReason As String

        Dim PathArr() As String

        If CheckExternalFileFormat(Me.StrFileName, EpochDateTime, TimeStep, NoOfLines, AbortFlag, AbortReason) Then
            If AbortFlag Then
                Me.EpochDate.DateTime = EpochDateTime
                Me.EpochTime.Text = EpochDateTime.ToString("HH:mm:ss")
                Me.EpochDate.Enabled = False
                Me.EpochTime.Enabled = False
            Else
                Me.EpochDate.Enabled = True
                Me.EpochTime.Enabled = True
            End If
            ' A file of n points spans n-1 steps; for example, 101 lines at 60 s gives 100 * 60 /
            ' 3600 = 1.6667 h.
            Me.Duration.Text = ((NoOfLines - 1) * TimeStep / 3600).ToString 'to have it in hours
            Me.TimeStep.Text = TimeStep.ToString
            Me.OrbitPoints.Text = NoOfLines.ToString

            ' Keeps only the text after the last backslash, so "C:\data\orbit.txt" shows as
            ' "orbit.txt"; a path without a backslash is shown whole.
            PathArr = Me.StrFileName.Split("\".ToCharArray)
            Me.ExternalFile.Text = PathArr(PathArr.Count - 1)
            SetWarningField(True, Me.ExternalFile)
        Else
            Dim MsgPopUpForm As New MsgPopUp(AbortReason)
            MsgPopUpForm.ShowDialog()
            MsgPopUpForm.Dispose()
            ' Replacing the text keeps an earlier file name from being shown after a failed load.
            SetWarningField(False, Me.ExternalFile)
            Me.ExternalFile.Text = "WARNING!  Please load a correct file"
        End If
    End Sub

    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles MinimumRange.EditValueChanged, ID.EditValueChanged

        'triggered when the value of an input has changed. 
        'Used to check the validity of the inputs

        CheckPars()
    End Sub

End Class
