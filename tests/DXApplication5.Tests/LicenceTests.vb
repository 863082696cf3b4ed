Imports System.Reflection
Imports DXApplication5

''' <summary>
''' The licence check at the start. The licence library accepts no key, so the start ends at the
''' activation dialog and is refused.
''' </summary>
<ClosesItsWindows>
Public Class LicenceTests

    Private Const Refused As String = "Your license failed to register."

    Private Shared Function Call_(target As Object, name As String, ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    Private Shared Function Control_(form As Form, name As String) As Control
        Return CType(form.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), Control)
    End Function

    <Fact>
    Public Sub StartShowsActivationAndRefusesTheLicence()
        Using main As New MainForm(), timer As New System.Windows.Forms.Timer With {.Interval = 100}
            Dim shown As String = Nothing, canRetry As Boolean
            ' The activation dialog is modal: type a key, register it, then close.
            AddHandler timer.Tick,
                Sub()
                    Dim dlg = Application.OpenForms.OfType(Of RFIATnetActivationForm)().FirstOrDefault()
                    If dlg Is Nothing Then Return
                    timer.Stop()
                    Control_(dlg, "InputKey").Text = "A1B2C-D3E4F-G5H6J-K7L8M"
                    Call_(dlg, "btnActivate_Click", dlg, EventArgs.Empty)
                    shown = Control_(dlg, "TextLabel").Text
                    canRetry = Control_(dlg, "ButtonRegister").Enabled
                    Call_(dlg, "btnClose_Click", dlg, EventArgs.Empty)
                End Sub
            timer.Start()
            Assert.False(CBool(Call_(main, "VerifyLicense")))
            Assert.Equal(Refused, shown)
            Assert.True(canRetry)
        End Using
    End Sub

End Class
