Public Class IFICProtectionCriteria
    Public Sub New()

        InitializeComponent()
        SetFormat(IoNo, "##0.00 dB")
        SetFormat(LinkDeg, "##0.00 dB")
        ' Start-up defaults of -10 for IoNo and 1 for LinkDeg; UpdateCrit later overwrites both.
        IoNo.Text = (-10).ToString
        LinkDeg.Text = 1.ToString

        ' When the form is shown with ShowDialog, pressing OK closes it and returns
        ' DialogResult.OK.
        OKbtn.DialogResult = DialogResult.OK
        ' This start-up state matches the DTT branch of ProtectionCriterion_CheckedChanged, so the
        ' dialog opens with DTT selected and no value group shown.
        DTTBtn.Checked = True
        LinkDegradationBtn.Checked = False
        IoNoBtn.Checked = False

        LinkDegradationBtn.Enabled = True
        IoNoBtn.Enabled = True
        DTTBtn.Enabled = False
        LCGLinkDegValue.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCGIoNoValue.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    End Sub

    ''' <summary>
    ''' The three check buttons act as a radio group. Setting the other buttons' Checked to False
    ''' raises this handler again, but with Checked False no branch runs, so it does not recurse
    ''' further.
    ''' </summary>
    Private Sub ProtectionCriterion_CheckedChanged(sender As Object, e As EventArgs) Handles IoNoBtn.CheckedChanged, DTTBtn.CheckedChanged, LinkDegradationBtn.CheckedChanged
        ' Matching uses the control's Name, so renaming a button in the designer silently stops
        ' its branch from running.
        Select Case DirectCast(sender, DevExpress.XtraEditors.CheckButton).Name
            Case "DTTBtn"
                If DTTBtn.Checked = True Then
                    LinkDegradationBtn.Checked = False
                    IoNoBtn.Checked = False


                    LinkDegradationBtn.Enabled = True
                    IoNoBtn.Enabled = True
                    ' Disabling the selected button keeps the user from unchecking it, so one
                    ' criterion always stays selected.
                    DTTBtn.Enabled = False
                    LCGLinkDegValue.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    LCGIoNoValue.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If
            Case "IoNoBtn"
                If IoNoBtn.Checked = True Then
                    LinkDegradationBtn.Checked = False
                    DTTBtn.Checked = False

                    LinkDegradationBtn.Enabled = True
                    IoNoBtn.Enabled = False
                    DTTBtn.Enabled = True
                    LCGLinkDegValue.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    LCGIoNoValue.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                End If
            Case "LinkDegradationBtn"
                If LinkDegradationBtn.Checked = True Then
                    DTTBtn.Checked = False
                    IoNoBtn.Checked = False

                    LinkDegradationBtn.Enabled = False
                    IoNoBtn.Enabled = True
                    DTTBtn.Enabled = True
                    LCGLinkDegValue.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    LCGIoNoValue.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If
        End Select
    End Sub
    Public Sub UpdateCrit(ByVal NoIocrit As Double)
        IoNo.Text = (-NoIocrit).ToString("####0.00")
        ' Uses 10·log10(1 + 10^(−NoIocrit/10)). For example, NoIocrit = 10 gives IoNo −10.00 and
        ' 10·log10(1.1) = 0.41, and NoIocrit = 0 gives 3.01.
        LinkDeg.Text = (10 * Math.Log10(10 ^ (-NoIocrit / 10) + 1)).ToString("####0.00")
    End Sub
End Class
