' Turns six toggle buttons into open and close notifications for chart windows, each identified by
' a fixed upper-case key such as "ANTENNA" or "MAP". Checking a button raises OpenEvent with its
' key and unchecking it raises CloseEvent, so a listener shows or hides the matching window. The
' close-all button only announces "ALL", while CloseALLForms lets the owner reset every button
' from outside.
Imports DevExpress.XtraEditors
Public Class ShowForm
    Public Event CloseEvent(ByVal windowName As String)
    Public Event OpenEvent(ByVal windowName As String)


    ''' <summary>
    ''' One handler serves all six buttons and dispatches on the sender's control Name, so a renamed
    ''' button falls through the Select and raises nothing. The sender must be a CheckButton, or
    ''' CType throws.
    ''' </summary>
    Private Sub ShowAntennaChart_CheckedChanged(sender As Object, e As EventArgs) Handles ShowAntennaChart.CheckedChanged, ShowSphericalChart.CheckedChanged, ShowSpectrumChart.CheckedChanged, ShowSubtrackChart.CheckedChanged, ShowMultipleStations.CheckedChanged, ShowMapChart.CheckedChanged
        Dim name As String = CType(sender, CheckButton).Name
        Select Case (name)
            Case "ShowAntennaChart"
                If ShowAntennaChart.Checked = True Then
                    RaiseEvent OpenEvent("ANTENNA")
                End If
                If ShowAntennaChart.Checked = False Then
                    RaiseEvent CloseEvent("ANTENNA")
                End If
            Case "ShowSpectrumChart"
                If ShowSpectrumChart.Checked = True Then
                    RaiseEvent OpenEvent("SPECTRUM")
                End If
                If ShowSpectrumChart.Checked = False Then
                    RaiseEvent CloseEvent("SPECTRUM")
                End If
            Case "ShowSphericalChart"
                If ShowSphericalChart.Checked = True Then
                    RaiseEvent OpenEvent("SPHERICAL")
                End If
                If ShowSphericalChart.Checked = False Then
                    RaiseEvent CloseEvent("SPHERICAL")
                End If
            Case "ShowSubtrackChart"
                If ShowSubtrackChart.Checked = True Then
                    RaiseEvent OpenEvent("SUBTRACK")
                End If
                If ShowSubtrackChart.Checked = False Then
                    RaiseEvent CloseEvent("SUBTRACK")
                End If
            Case "ShowMapChart"
                If ShowMapChart.Checked = True Then
                    RaiseEvent OpenEvent("MAP")
                End If
                If ShowMapChart.Checked = False Then
                    RaiseEvent CloseEvent("MAP")
                End If
            Case "ShowMultipleStations"
                If ShowMultipleStations.Checked = True Then
                    RaiseEvent OpenEvent("MULTIPLE")
                End If
                If ShowMultipleStations.Checked = False Then
                    RaiseEvent CloseEvent("MULTIPLE")
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Unlike CloseALLForms, this leaves every button checked, so the toggles stay out of step
    ''' until the owner resets them.
    ''' </summary>
    Private Sub CloseALL_Click(sender As Object, e As EventArgs) Handles CloseAll.Click
        RaiseEvent CloseEvent("ALL")
    End Sub
    ''' <summary>
    ''' Each assignment fires CheckedChanged, so every button that was checked raises its own
    ''' CloseEvent. For example, with SPECTRUM and MAP open, this raises two events.
    ''' </summary>
    Public Sub CloseALLForms()
        ShowSpectrumChart.Checked = False
        ShowSphericalChart.Checked = False
        ShowAntennaChart.Checked = False
        ShowMapChart.Checked = False
        ShowMultipleStations.Checked = False
        ShowSubtrackChart.Checked = False
    End Sub
End Class
