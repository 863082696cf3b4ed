' Fills a message dialog from one of three inputs: error text grouped by parameter section, a list
' of error rows, or a table of links shown under a coloured message. Each constructor makes the OK
' button return Yes, sets the label and then appends lines to the text box.
Imports DevExpress.XtraEditors
Imports System.Drawing


Public Class ConsistencyPopUp
    Sub New(msg As String, errorGeneral As String, errorVictim As String, errorInterferer As List(Of String))

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ButtonOK.DialogResult = DialogResult.Yes
        TextLabel.Text = msg

        ' A section heading is added only when that section's string is non-empty. The error text
        ' follows the dashes directly, so it must supply its own leading line break.
        If errorGeneral <> "" Then
            TextBox.Text += "GENERAL PARAMETERS" + vbNewLine + "----------------------------------"
            TextBox.Text += errorGeneral
        End If
        If errorVictim <> "" Then
            TextBox.Text += vbNewLine + vbNewLine + "VICTIM SYSTEM PARAMETERS" + vbNewLine + "----------------------------------"
            TextBox.Text += errorVictim
        End If
        ' Headings count from one, and skipped empty entries keep their index, so entries "", "x"
        ' print only "#2".
        For i = 0 To errorInterferer.Count - 1
            If errorInterferer(i) <> "" Then
                TextBox.Text += vbNewLine & vbNewLine & "INTERFERING SYSTEM PARAMETERS  #" & (i + 1).ToString & vbNewLine + "----------------------------------"
                TextBox.Text += errorInterferer(i)
            End If
        Next

    End Sub

    Sub New(msg As String, errorList As List(Of String()))

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ButtonOK.DialogResult = DialogResult.Yes
        TextLabel.Text = msg
        For i = 0 To errorList.Count - 1
            ' Only element 1 of each array is shown, so every array needs at least two elements.
            TextBox.Text += errorList(i)(1) + vbNewLine
        Next

    End Sub
    Sub New(msg As String, LinksTable As DataTable, colorobj As Color)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.Name = ""
        ButtonOK.DialogResult = DialogResult.Yes
        TextLabel.Text = msg
        TextLabel.ForeColor = colorobj

        For i = 0 To LinksTable.Rows.Count - 1
            ' Only the Player 2 ID is padded to 35 characters, so the frequencies line up only
            ' when the Player 1 IDs have equal width.
            TextBox.Text +=
                    STRParameterToString(LinksTable.Rows(i), "Player 1 ID") +
                    "  " + STRParameterToString(LinksTable.Rows(i), "Player 2 ID").PadRight(35) +
                    "  " + STRParameterToString(LinksTable.Rows(i), "CenterFrequency") + " Hz" + vbNewLine
        Next

    End Sub
End Class
