' Sets up a single bandwidth field with a format, a default of 1000 and a tooltip, re-checks it on
' every edit, and raises UserInteraction with "gotoSTD" from the button.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Public Class IficParsVRSubForm


    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, because it needs the IFICBandwidth control to exist.
        initFormat()
    End Sub


    Private Sub initFormat()
        SetFormat(IFICBandwidth,      "#######0.00 kHz")
        IFICBandwidth.Text = (1000).ToString
        setTooltip(IFICBandwidth, "Bandwidth", ">", "0 kHz")
    End Sub

    Private Sub Various_editValueChanged(sender As Object, e As EventArgs) Handles IFICBandwidth.EditValueChanged
        CheckPars()
    End Sub


    Private Function CheckPars() As Boolean
        Dim returnValue As Boolean
        returnValue = True
        ' The check passes only if the bandwidth is greater than zero.
        If Not checkTextEditValue(IFICBandwidth, ">", 0.0) Then returnValue = False
        Return returnValue
    End Function

    Private Sub StdButton_Click(sender As Object, e As EventArgs) Handles StdButton.Click
        RaiseEvent UserInteraction("gotoSTD")
    End Sub

    Public Event UserInteraction(Action As String)

End Class
