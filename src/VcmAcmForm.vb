''' <summary>
''' Edits up to ten angle–gain pairs, with angles in degrees and gains in dB. SetAngleGain loads
''' semicolon-separated strings into the UserAngle and UserGain arrays and the text boxes, and
''' GetAngleGain turns the boxes back into such strings. UpdateValues parses the boxes and counts
''' the leading run of nonzero angles, which both checkPars and GetAngleGain rely on. checkPars runs
''' after each angle edit and after loading, and it enables the accept button only when the set
''' angles are valid and strictly increasing.
''' </summary>
Public Class VcmAcmForm
    ''' <summary>
    ''' The code in this class reads and writes only indices 0 to 9.
    ''' </summary>
    Public UserAngle(10) As Double, UserGain(10) As Double
    ''' <summary>
    ''' Holds the length of the leading run of nonzero angles found by the last UpdateValues call.
    ''' </summary>
    Private NumberOfSetAngles As Integer = 0
    ''' <summary>
    ''' Set while SetAngleGain writes the boxes, so the change handler does not validate half-filled
    ''' data.
    ''' </summary>
    Private isUpdating As Boolean = False

    Public Sub New()
        InitializeComponent()
        InitFormat()
        ' When the form is shown with ShowDialog, clicking either button closes it and returns Yes
        ' or Cancel.
        AcceptData.DialogResult = System.Windows.Forms.DialogResult.Yes
        CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Public Sub UpdateValues()
        ' Reads all ten pairs back from the boxes and overwrites the arrays, so whatever the boxes
        ' now hold replaces values loaded earlier.
        UserAngle(0) = TextBoxToDouble(Angle1.Text)
        UserAngle(1) = TextBoxToDouble(Angle2.Text)
        UserAngle(2) = TextBoxToDouble(Angle3.Text)
        UserAngle(3) = TextBoxToDouble(Angle4.Text)
        UserAngle(4) = TextBoxToDouble(Angle5.Text)
        UserAngle(5) = TextBoxToDouble(Angle6.Text)
        UserAngle(6) = TextBoxToDouble(Angle7.Text)
        UserAngle(7) = TextBoxToDouble(Angle8.Text)
        UserAngle(8) = TextBoxToDouble(Angle9.Text)
        UserAngle(9) = TextBoxToDouble(Angle10.Text)

        UserGain(0) = TextBoxToDouble(Gain1.Text)
        UserGain(1) = TextBoxToDouble(Gain2.Text)
        UserGain(2) = TextBoxToDouble(Gain3.Text)
        UserGain(3) = TextBoxToDouble(Gain4.Text)
        UserGain(4) = TextBoxToDouble(Gain5.Text)
        UserGain(5) = TextBoxToDouble(Gain6.Text)
        UserGain(6) = TextBoxToDouble(Gain7.Text)
        UserGain(7) = TextBoxToDouble(Gain8.Text)
        UserGain(8) = TextBoxToDouble(Gain9.Text)
        UserGain(9) = TextBoxToDouble(Gain10.Text)

        ' Only angles before the first zero are counted. For 10, 20, 0, 30 the zero at position 2
        ' sets ZeroFound, so the count stops at 2 and the 30 is left out.
        Dim ZeroFound As Boolean = False
        NumberOfSetAngles = 0
        For Pos As Integer = 0 To 9
            If UserAngle(Pos) = 0 Then ZeroFound = True
            If Not ZeroFound And UserAngle(Pos) <> 0 Then NumberOfSetAngles += 1
        Next
    End Sub

    Private Sub setFieldStyle(angleFieldObj As DevExpress.XtraEditors.TextEdit, gainFieldObj As DevExpress.XtraEditors.TextEdit)
        ' A zero angle marks the pair as unused and greys both boxes, and an angle above 0 up to
        ' 180 shows both in black. Any other value, such as a negative one or one above 180,
        ' leaves the colours unchanged.
        If getDBLfromTEXT(angleFieldObj.Text) = 0 Then

            CType(angleFieldObj.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = Color.LightGray
            CType(angleFieldObj.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = Color.LightGray

            CType(gainFieldObj.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = Color.LightGray
            CType(gainFieldObj.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = Color.LightGray


        ElseIf getDBLfromTEXT(angleFieldObj.Text) > 0 And getDBLfromTEXT(angleFieldObj.Text) <= 180 Then
            CType(angleFieldObj.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = Color.Black
            CType(angleFieldObj.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = Color.Black

            CType(gainFieldObj.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BorderColor = Color.Black
            CType(gainFieldObj.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = Color.Black
        End If
    End Sub

    Private Function checkPars() As Boolean
        Dim Status As Boolean = True
        ' Each angle box is checked against 0 and 180 with checkTextEditValue, and all ten are
        ' checked even after one fails.
        If Not checkTextEditValue(Angle1, "=<>=", 0, 180) Then Status = False
        If Not checkTextEditValue(Angle2, "=<>=", 0, 180) Then Status = False
        If Not checkTextEditValue(Angle3, "=<>=", 0, 180) Then Status = False
        If Not checkTextEditValue(Angle4, "=<>=", 0, 180) Then Status = False
        If Not checkTextEditValue(Angle5, "=<>=", 0, 180) Then Status = False
        If Not checkTextEditValue(Angle6, "=<>=", 0, 180) Then Status = False
        If Not checkTextEditValue(Angle7, "=<>=", 0, 180) Then Status = False
        If Not checkTextEditValue(Angle8, "=<>=", 0, 180) Then Status = False
        If Not checkTextEditValue(Angle9, "=<>=", 0, 180) Then Status = False
        If Not checkTextEditValue(Angle10, "=<>=", 0, 180) Then Status = False

        ' Styling runs whatever the range checks returned, so the colours always follow the
        ' current text.
        setFieldStyle(Angle1, Gain1)
        setFieldStyle(Angle2, Gain2)
        setFieldStyle(Angle3, Gain3)
        setFieldStyle(Angle4, Gain4)
        setFieldStyle(Angle5, Gain5)
        setFieldStyle(Angle6, Gain6)
        setFieldStyle(Angle7, Gain7)
        setFieldStyle(Angle8, Gain8)
        setFieldStyle(Angle9, Gain9)
        setFieldStyle(Angle10, Gain10)

        Try
            If Status Then
                UpdateValues()
                ' Set angles must strictly increase. The pair 30 then 20 gives 20 − 30 = −10 and
                ' an equal pair gives 0, so both are invalid.
                If NumberOfSetAngles > 1 Then
                    For Pos As Integer = 0 To NumberOfSetAngles - 2
                        If UserAngle(Pos + 1) - UserAngle(Pos) <= 0 Then Status = False
                    Next
                End If
                ' No nonzero angle may follow the first zero. For 10, 20, 0, 30 the count is 2,
                ' and the loop from position 2 finds the 30 and fails.
                If NumberOfSetAngles < 10 Then
                    For Pos As Integer = NumberOfSetAngles To 9
                        If UserAngle(Pos) <> 0 Then Status = False
                    Next
                End If
                ' At least one angle must be set, so a first angle of 0 is rejected.
                If NumberOfSetAngles = 0 Then Status = False
            End If
        Catch ex As Exception
            Status = False
        End Try
        ' The result sets the warning label and the accept button, so the dialog can only be
        ' accepted while the data is valid.
        If Not Status Then WarningLabel.Text = "Not valid angles" : AcceptData.Enabled = False Else WarningLabel.Text = "" : AcceptData.Enabled = True
        Return Status
    End Function

    Private Sub InitFormat()
        ' Angle boxes get a five-decimal deg format and gain boxes a two-decimal dB format through
        ' SetFormat.
        SetFormat(Angle1, "##0.00000 deg")
        SetFormat(Angle2, "##0.00000 deg")
        SetFormat(Angle3, "##0.00000 deg")
        SetFormat(Angle4, "##0.00000 deg")
        SetFormat(Angle5, "##0.00000 deg")
        SetFormat(Angle6, "##0.00000 deg")
        SetFormat(Angle7, "##0.00000 deg")
        SetFormat(Angle8, "##0.00000 deg")
        SetFormat(Angle9, "##0.00000 deg")
        SetFormat(Angle10, "##0.00000 deg")
        SetFormat(Gain1, "##0.00 dB")
        SetFormat(Gain2, "##0.00 dB")
        SetFormat(Gain3, "##0.00 dB")
        SetFormat(Gain4, "##0.00 dB")
        SetFormat(Gain5, "##0.00 dB")
        SetFormat(Gain6, "##0.00 dB")
        SetFormat(Gain7, "##0.00 dB")
        SetFormat(Gain8, "##0.00 dB")
        SetFormat(Gain9, "##0.00 dB")
        SetFormat(Gain10, "##0.00 dB")
  
    End Sub

    Public Sub GetAngleGain(ByRef AngleString As String, ByRef GainString As String)
        UpdateValues()
        ' Only the first NumberOfSetAngles pairs are joined with ";", so angles 10, 20, 0 give
        ' "10;20". When no angle is set the loop does not run and both ByRef strings keep their
        ' incoming values.
        For Pos As Integer = 0 To NumberOfSetAngles - 1
            If Pos = 0 Then AngleString = UserAngle(Pos).ToString
            If Pos > 0 Then AngleString = AngleString + ";" + UserAngle(Pos).ToString
            If Pos = 0 Then GainString = UserGain(Pos).ToString
            If Pos > 0 Then GainString = GainString + ";" + UserGain(Pos).ToString
        Next
    End Sub

    ''' <summary>
    ''' Only angle edits trigger validation, and not while SetAngleGain fills the boxes. Gain
    ''' edits do not re-run checkPars.
    ''' </summary>
    Private Sub Angle1_EditValueChanged(sender As Object, e As EventArgs) Handles Angle10.EditValueChanged, Angle9.EditValueChanged, Angle8.EditValueChanged, Angle7.EditValueChanged, Angle6.EditValueChanged, Angle5.EditValueChanged, Angle4.EditValueChanged, Angle3.EditValueChanged, Angle2.EditValueChanged, Angle1.EditValueChanged
        If Not isUpdating Then checkPars()
    End Sub

    Public Sub SetAngleGain(AngleString As String, GainString As String)
        ' Both strings are split on ";". Entries past the tenth are ignored and missing ones
        ' become 0. The gain list needs at least as many entries as the angle list, or
        ' GainStrings(Pos) throws.
        Dim AngleStrings() As String = AngleString.Split(";".ToCharArray)
        Dim GainStrings() As String = GainString.Split(";".ToCharArray)
        For Pos As Integer = 0 To 9
            If Pos <= AngleStrings.Count - 1 Then
                ' Each entry is converted from String to Double implicitly, so text that is not a
                ' number throws here.
                UserAngle(Pos) = AngleStrings(Pos)
                UserGain(Pos) = GainStrings(Pos)
            Else
                UserAngle(Pos) = 0
                UserGain(Pos) = 0
            End If
        Next

        ' Each Text write raises EditValueChanged. The flag keeps checkPars from running on partly
        ' filled boxes, and one check runs after all of them are set.
        isUpdating = True
        Angle1.Text = UserAngle(0).ToString
        Angle2.Text = UserAngle(1).ToString
        Angle3.Text = UserAngle(2).ToString
        Angle4.Text = UserAngle(3).ToString
        Angle5.Text = UserAngle(4).ToString
        Angle6.Text = UserAngle(5).ToString
        Angle7.Text = UserAngle(6).ToString
        Angle8.Text = UserAngle(7).ToString
        Angle9.Text = UserAngle(8).ToString
        Angle10.Text = UserAngle(9).ToString
        Gain1.Text = UserGain(0).ToString
        Gain2.Text = UserGain(1).ToString
        Gain3.Text = UserGain(2).ToString
        Gain4.Text = UserGain(3).ToString
        Gain5.Text = UserGain(4).ToString
        Gain6.Text = UserGain(5).ToString
        Gain7.Text = UserGain(6).ToString
        Gain8.Text = UserGain(7).ToString
        Gain9.Text = UserGain(8).ToString
        Gain10.Text = UserGain(9).ToString
        isUpdating = False : checkPars()
    End Sub
End Class
