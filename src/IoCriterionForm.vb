' Edits one criterion made of a label, a value (Io2) and a probability (P2), and converts it to
' and from a "label ; value ; probability" string. setCrit2 fills the editors and sets
' isCriterionActive, and getCrit2 reads that flag to decide whether to return the string or an
' empty one.
Imports DevExpress.XtraEditors

Public Class IoCriterionForm

    ''' <summary>
    ''' setCrit2 clears this on empty or unparsable input, and getCrit2 then returns "".
    ''' </summary>
    Public isCriterionActive As Boolean = True

    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione 
        InitializeComponent()

        SetFormat(P2, "##0.0#####")
        SetFormat(Io2, "#####0.00")

        P2.Text = "0.2"
        Io2.Text = "-180"
        Label2.Text = "Criterion"

        setTooltip(P2, "Probability", "<>", "0", "100 %")

        ActivateButton.DialogResult = System.Windows.Forms.DialogResult.OK
        DeActivateBtn.DialogResult = System.Windows.Forms.DialogResult.No


    End Sub

    Public Function getCrit2() As String
        Try
            If isCriterionActive Then
                ' The defaults give "Criterion ; -180.00 ; 0.2", always with en-US separators.
                Return Label2.Text & " ; " & getDBLfromTEXT(Io2.Text).ToString("####.00", culture_enUS) & " ; " & getDBLfromTEXT(P2.Text).ToString("0.0#####", culture_enUS)
            Else
                Return ""
            End If
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Sub setCrit2(ByVal str As String)
        Try
            If str <> "" Then
                Dim list As List(Of String) = getStringList(str, ";"c)
                ' If there are fewer than three fields, Item throws, and the Catch marks the
                ' criterion inactive.
                Label2.Text = list.Item(0).Trim
                Io2.Text = getDBLfromTEXT(list.Item(1)).ToString
                P2.Text = getDBLfromTEXT(list.Item(2)).ToString
                isCriterionActive = True
            Else
                isCriterionActive = False
            End If
        Catch ex As Exception
            isCriterionActive = False
        End Try

    End Sub

    Private Function CheckPars() As Boolean
        Dim out As Boolean = True

        ' P2 is checked against the range 0 to 100.
        If Not checkTextEditValue(P2, "<>", 0, 100) Then
            out = False
        End If

        Return out
    End Function


    Private Sub P2_EditValueChanged(sender As Object, e As EventArgs) Handles P2.EditValueChanged
        CheckPars()
    End Sub
End Class
