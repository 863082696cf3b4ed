Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Public Class MsgPopUp4Btn 

    Public Sub New(textobj As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Label.Text = textobj
        ' Clicking a button closes the dialog; callers tell choices apart by Yes, No, OK or
        ' Cancel.
        Button1.DialogResult = DialogResult.Yes
        Button2.DialogResult = DialogResult.No
        Button3.DialogResult = DialogResult.OK
        Button4.DialogResult = DialogResult.Cancel


    End Sub

    ''' <summary>
    ''' Changes labels only; results stay as set.
    ''' </summary>
    Public Sub setButtons(text1 As String, text2 As String, text3 As String, text4 As String)
        Button1.Text = text1
        Button2.Text = text2
        Button3.Text = text3
        Button4.Text = text4
    End Sub

End Class
