Imports DevExpress.Utils
Public Class MsgPopUp2btn
    Public Sub New(textobj As String)

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        LabelControl1.Text = textobj
        ' Clicking closes the ShowDialog call with Yes.
        ButtonOK.DialogResult = System.Windows.Forms.DialogResult.Yes
        ' NO yields Cancel, not No; callers must test Cancel.
        ButtonNO.DialogResult = System.Windows.Forms.DialogResult.Cancel

    End Sub
End Class
