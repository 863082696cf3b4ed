Imports DevExpress.XtraLayout
Imports Microsoft.VisualBasic.FileIO

Public Class IficParsITSubForm
    'Event for user actions
    Public Event UserInteraction(ByVal StringEvent As String)
    'Constructor
    Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates TXIFICPowerDensity.
        initFormat()
    End Sub
    'Init format style
    Private Sub initFormat()
        SetFormat(TXIFICPowerDensity, "###0.000 dBW/Hz")
    End Sub
    'Go to standard by button = go to previous form pressing std button
    Private Sub StdButton_Click(sender As Object, e As EventArgs) Handles StdButton.Click
        ' Only notifies the host; this form does not hide or close itself.
        RaiseEvent UserInteraction("gotoSTD")
    End Sub
    'Update calculations just editing IFIC variables
    Private Sub TXIFICPowerDensity_EditValueChanged(sender As Object, e As EventArgs) Handles TXIFICPowerDensity.EditValueChanged
        ' Raised on every edit value change so the host recalculates power.
        RaiseEvent UserInteraction("UpdateTXPower")
    End Sub

End Class
