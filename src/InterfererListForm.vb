' Shows a dialog listing the TXPlayerID of each ITIRLink row in a combo, with OK and Cancel
' returning matching dialog results.
Imports System.Windows.Forms

Public Class InterfererListForm

    Public Sub New(ByVal DSinterferer As DataSet)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dim RowTemp As DataRow
        Dim i As Integer

        InterfererCombo.Properties.Items.Clear()

        ' Items are added in row order, so combo index i matches table row i.
        For i = 0 To DSinterferer.Tables("ITIRLink").Rows.Count - 1
            RowTemp = DSinterferer.Tables("ITIRLink").Rows(i)

            InterfererCombo.Properties.Items.Add(DSMgmModule.STRParameterToString(RowTemp, "TXPlayerID"))
        Next


        InterfererCombo.SelectedIndex = 0

        ' Clicking either button closes a modal ShowDialog call with this result.
        ButtonOK.DialogResult = DialogResult.OK
        ButtonCANCEL.DialogResult = DialogResult.Cancel

    End Sub

End Class
