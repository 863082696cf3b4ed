Imports System.Data.OleDb
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Utils


Partial Public Class SimulationFileGeneratorForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Rebuilds button states, card columns, form size and the output-count summary from the
    ''' current tables. VictimFilesTable and InterfererFilesTable must be set first, and SFCGlink
    ''' must be set whenever either table holds an SFCG row.
    ''' </summary>
    Public Sub RefreshGUI()
        'DETERMINES IF WE ARE CONSIDERING SFCG

        Dim VictimSourceSFCG As Boolean = False
        Dim CheckType As String
        ' Any single row whose Type is exactly "SFCG" marks that side as an SFCG source. The
        ' comparison is case-sensitive.
        For k = 0 To VictimFilesTable.Rows.Count - 1
            CheckType = STRParameterToString(VictimFilesTable.Rows(k), "Type")
            If CheckType = "SFCG" Then VictimSourceSFCG = True
        Next

        Dim InterfererSourceSFCG As Boolean = False
        For k = 0 To InterfererFilesTable.Rows.Count - 1
            CheckType = STRParameterToString(InterfererFilesTable.Rows(k), "Type")
            If CheckType = "SFCG" Then InterfererSourceSFCG = True
        Next

        'IF WE HAVE A SFCG SOURCE THEN WE DO NOT ALLOW THE USER TO ADD FILES OF OTHER NATURE. WE ALLOW ONLY A SINGLE SFCG SOURCE

        If VictimSourceSFCG = True And InterfererSourceSFCG = False Then
            ' With an SFCG victim, no further victims and no second SFCG source can be added, but
            ' interferer files can still be added.
            AddVictimButton.Enabled = False

            AddVictimSFCGButton.Enabled = False
            AddInterfererSFCGButton.Enabled = False
            AddInterfererButton.Enabled = True

        ElseIf VictimSourceSFCG = False And InterfererSourceSFCG = True Then
            AddVictimButton.Enabled = True

            AddVictimSFCGButton.Enabled = False
            AddInterfererSFCGButton.Enabled = False
            AddInterfererButton.Enabled = False

        ElseIf InterfererSourceSFCG = False And VictimSourceSFCG = False Then
            AddVictimButton.Enabled = True

            AddInterfererButton.Enabled = True

            ' An SFCG source is only offered while its side is empty, because it cannot be mixed
            ' with files on that side.
            If VictimFilesTable.Rows.Count > 0 Then
                AddVictimSFCGButton.Enabled = False
            Else
                AddVictimSFCGButton.Enabled = True
            End If

            If InterfererFilesTable.Rows.Count > 0 Then
                AddInterfererSFCGButton.Enabled = False
            Else
                AddInterfererSFCGButton.Enabled = True
            End If
        End If

        If VictimSourceSFCG = True Then
            ' Card columns are addressed by position, so reordering the columns in the view
            ' changes what these lines show or hide.
            CardViewVictim.Columns(3).Visible = False
            CardViewVictim.Columns(4).Visible = True
        Else
            CardViewVictim.Columns(3).Visible = True
            CardViewVictim.Columns(4).Visible = False
        End If


        ' The label is cleared first, so a branch that matches no row count (for example an empty
        ' SFCGlink or an empty table) leaves it blank.
        LabelSummary.Text = ""
        'first default setting is that the lcg for multiple interferers is hidden
        LCGMultipleInterferers.Visibility = LayoutVisibility.Never

        'RECALL:
        'VictimSourceSFCG = True if and only if we are considering a VICTIM LINK FROM SFCG
        'InterfererSourceSFCG = True if and only if we are considering a Interferer LINK FROM SFCG

        If VictimSourceSFCG = True And InterfererSourceSFCG = False Then
            '################################## A single victim link is considered, alternative from the SFCG, and several interferer are listed in the InterfererFiles#################################

            'IN THIS CASE THE SFCGlink TABLE MUST CONTAIN ONLY A SINGLE ROW
            'SFCG group turn on
            LCGSFCGLinks.Visibility = LayoutVisibility.Always
            'Victim files and interferer files are added with the proper button
            'Set form size
            MyBase.Size = New Size(980, 650)

            ' Example: 3 SFCG victim links and 2 interferer files. Merged, this gives 3 files.
            ' Kept separate, it gives 3 * 2 = 6 files.
            If InterfererFilesTable.Rows.Count > 1 Then
                'Multiple Interference group turn on
                LCGMultipleInterferers.Visibility = LayoutVisibility.Always

                If MultiInterfererButton.Checked Then
                    'IF THE USER DECIDES TO MERGE ALL THE INTERFERERS WE HAVE THE FOLLOWING CASES
                    LCIInterferersName.Visibility = LayoutVisibility.Always
                    CardViewINterferer.Columns(3).Visible = False
                    CardViewINterferer.Columns(4).Visible = True

                    If SFCGlink.Rows.Count > 1 Then
                        LabelSummary.Text = "All the interferers contained in the interferer files will be merged together."
                        LabelSummary.Text += vbCrLf + "For each VICTIM LINK (from SFCG DB), a single simulation file (setfile) will be generated."
                        LabelSummary.Text += "  [NUMBER OF OUTPUT FILES: " + SFCGlink.Rows.Count.ToString + "]"
                    ElseIf SFCGlink.Rows.Count = 1 Then
                        LabelSummary.Text = "All the interferers contained in the interferer files will be merged together"
                        LabelSummary.Text += vbCrLf + "and a single simulation file (setfile) will be generated."
                    End If
                Else
                    'IN THIS OTHER CASE A MULTIPLE INTERFERENCE SCENARIOS ARE IDENTIFIED FOR THE SAME VICTIMLINK AND AS MUCH FILES ARE GENERATED
                    LCIInterferersName.Visibility = LayoutVisibility.Never
                    CardViewINterferer.Columns(3).Visible = True
                    CardViewINterferer.Columns(4).Visible = False

                    If SFCGlink.Rows.Count > 1 Then
                        LabelSummary.Text = "The interferers contained in the different interferer files will be treated separately identifying " + InterfererFilesTable.Rows.Count.ToString + " interference scenarios"
                        LabelSummary.Text += vbCrLf + "For each VICTIM LINK (from SFCG DB), multiple simulation files will be generated."
                        LabelSummary.Text += "  [NUMBER OF OUTPUT FILES: " + (SFCGlink.Rows.Count * InterfererFilesTable.Rows.Count).ToString + "]"
                    ElseIf SFCGlink.Rows.Count = 1 Then
                        LabelSummary.Text = "The interferers contained in the different interferer files will be treated separately identifying " + InterfererFilesTable.Rows.Count.ToString + " interference scenarios"
                        LabelSummary.Text += vbCrLf + "Multiple simulation files will be generated."
                        LabelSummary.Text += "  [NUMBER OF OUTPUT FILES: " + InterfererFilesTable.Rows.Count.ToString + "]"
                    End If
                End If

            ElseIf InterfererFilesTable.Rows.Count = 1 Then
                'THERE IS A SINGLE INTERFERER FILE, THEREFORE THERE IS NO SCENARIO MERGING. WE GENERATE A FILE FOR EVERY LINK IN THE SFCG LINK TABLE
                If SFCGlink.Rows.Count > 1 Then
                    LabelSummary.Text = "For each VICTIM LINK, a simulation file (setfile) will be generated"
                ElseIf SFCGlink.Rows.Count = 1 Then
                    LabelSummary.Text = "A single simulation file will be generated"
                End If

                'in any case VICTIM LINK name is set identifiable by the IN LINK parameter that is unique
                LCGMultipleInterferers.Visibility = LayoutVisibility.Never
            End If

            'ELSE OF IF VictimSourceSFCG = False And InterfererSourceSFCG = True then
        ElseIf InterfererSourceSFCG = True And VictimSourceSFCG = False Then
            '################################## A single interferer link is considered, alternative from the SFCG, and several victim are listed in the VictimFiles#################################

            'IN THIS CASE THE SFCGlink TABLE MUST CONTAIN ONLY A SINGLE ROW

            'SFCG group turn on
            LCGSFCGLinks.Visibility = LayoutVisibility.Always

            'Set form size
            MyBase.Size = New Size(980, 650)

            ' Here the scenario count comes from the SFCG link rows, not from the interferer
            ' files. Example: 4 links, not merged, with 2 victim files gives 4 * 2 = 8 output
            ' files; merged, it gives 2.
            If SFCGlink.Rows.Count > 1 Then
                'Multiple Interference group turn on
                LCGMultipleInterferers.Visibility = LayoutVisibility.Always

                If MultiInterfererButton.Checked Then

                    'IF THE USER DECIDES TO MERGE ALL THE INTERFERING LINKS WE HAVE THE FOLLOWING CASES
                    LCIInterferersName.Visibility = LayoutVisibility.Always

                    If VictimFilesTable.Rows.Count > 1 Then
                        LabelSummary.Text = "All the interfering links contained in the SFCG DB will be merged together."
                        LabelSummary.Text += vbCrLf + "For each VICTIM LINK, a single simulation file (setfile) will be generated."
                        LabelSummary.Text += "  [NUMBER OF OUTPUT FILES: " + VictimFilesTable.Rows.Count.ToString + "]"
                    ElseIf VictimFilesTable.Rows.Count = 1 Then
                        LabelSummary.Text = "All the interfering links contained in the SFCG DB will be merged together"
                        LabelSummary.Text += vbCrLf + "and therefore a single simulation file (setfile) will be generated."

                    End If
                Else
                    'IN THIS OTHER CASE A MULTIPLE INTERFERENCE SCENARIOS ARE IDENTIFIED FOR THE SAME VICTIMLINK AND AS MUCH FILES ARE GENERATED
                    LCIInterferersName.Visibility = LayoutVisibility.Never

                    If VictimFilesTable.Rows.Count > 1 Then
                        LabelSummary.Text = "The interfering links contained in the SFCG DB will be treated separately identifying " + SFCGlink.Rows.Count.ToString + " interference scenarios"
                        LabelSummary.Text += vbCrLf + "For each VICTIM LINK, multiple simulation files will be generated."
                        LabelSummary.Text += "  [NUMBER OF OUTPUT FILES: " + (SFCGlink.Rows.Count * VictimFilesTable.Rows.Count).ToString + "]"
                    ElseIf VictimFilesTable.Rows.Count = 1 Then
                        LabelSummary.Text = "The interfering links contained in the SFCG DB will be treated separately identifying " + SFCGlink.Rows.Count.ToString + " interference scenarios"
                        LabelSummary.Text += vbCrLf + "Multiple simulation files will be generated."
                        LabelSummary.Text += "  [NUMBER OF OUTPUT FILES: " + SFCGlink.Rows.Count.ToString + "]"
                    End If
                End If
            ElseIf SFCGlink.Rows.Count = 1 Then
                'THERE IS A SINGLE INTERFERING LINK, THEREFORE THERE IS NO SCENARIO MERGING. WE GENERATE A FILE FOR EVERY VICTIM LINK

                LCGMultipleInterferers.Visibility = LayoutVisibility.Never

                If VictimFilesTable.Rows.Count > 1 Then
                    LabelSummary.Text = "For each VICTIM LINK, a simulation file (setfile) will be generated"
                ElseIf VictimFilesTable.Rows.Count = 1 Then
                    LabelSummary.Text = "A single simulation file will be generated"
                End If

            End If
        ElseIf VictimSourceSFCG = False And InterfererSourceSFCG = False Then
            '################################## All the source file are ICS #################################

            'SFCG group turn off

            LCGSFCGLinks.Visibility = LayoutVisibility.Never
            'Set form size
            MyBase.Size = New Size(980, 400)

            ' Example: 3 victim files and 2 interferer files. Merged, this gives 3 files, one per
            ' victim. Kept separate, it gives 3 * 2 = 6 files.
            If InterfererFilesTable.Rows.Count > 1 Then
                'Multiple Interference group turn on
                LCGMultipleInterferers.Visibility = LayoutVisibility.Always

                If MultiInterfererButton.Checked Then
                    'IF THE USER DECIDES TO MERGE ALL THE INTERFERERS WE HAVE THE FOLLOWING CASES
                    LCIInterferersName.Visibility = LayoutVisibility.Always
                    CardViewINterferer.Columns(3).Visible = False
                    CardViewINterferer.Columns(4).Visible = True

                    If VictimFilesTable.Rows.Count > 1 Then
                        LabelSummary.Text = "All the interferers contained in the interferer files will be merged together."
                        LabelSummary.Text += vbCrLf + "For each VICTIM LINK, a single simulation file (setfile) will be generated."
                        LabelSummary.Text += "  [NUMBER OF OUTPUT FILES: " + VictimFilesTable.Rows.Count.ToString + "]"
                    ElseIf VictimFilesTable.Rows.Count = 1 Then
                        LabelSummary.Text = "All the interferers contained in the interferer files will be merged together"
                        LabelSummary.Text += vbCrLf + "and therefore a single simulation file (setfile) will be generated."

                    End If
                Else
                    'IN THIS OTHER CASE A MULTIPLE INTERFERENCE SCENARIOS ARE IDENTIFIED FOR THE SAME VICTIMLINK AND AS MUCH FILES ARE GENERATED
                    LCIInterferersName.Visibility = LayoutVisibility.Never
                    CardViewINterferer.Columns(3).Visible = True
                    CardViewINterferer.Columns(4).Visible = False

                    If VictimFilesTable.Rows.Count > 1 Then
                        LabelSummary.Text = "The interferers contained in the different interferer files will be treated separately identifying " + InterfererFilesTable.Rows.Count.ToString + " interference scenarios"
                        LabelSummary.Text += vbCrLf + "For each VICTIM LINK, multiple simulation files will be generated."
                        LabelSummary.Text += "  [NUMBER OF OUTPUT FILES: " + (VictimFilesTable.Rows.Count * InterfererFilesTable.Rows.Count).ToString + "]"
                    ElseIf VictimFilesTable.Rows.Count = 1 Then
                        LabelSummary.Text = "The interferers contained in the different interferer files will be treated separately identifying " + InterfererFilesTable.Rows.Count.ToString + " interference scenarios"
                        LabelSummary.Text += vbCrLf + "Multiple simulation files will be generated."
                        LabelSummary.Text += "  [NUMBER OF OUTPUT FILES: " + InterfererFilesTable.Rows.Count.ToString + "]"
                    End If
                End If
            ElseIf InterfererFilesTable.Rows.Count = 1 Then
                'THERE IS A SINGLE INTERFERER FILE, THEREFORE THERE IS NO SCENARIO MERGING. WE GENERATE A FILE FOR EVERY VICTIM LINK

                If VictimFilesTable.Rows.Count > 1 Then
                    LabelSummary.Text = "For each VICTIM LINK, a simulation file (setfile) will be generated"
                ElseIf VictimFilesTable.Rows.Count = 1 Then
                    LabelSummary.Text = "A single simulation file will be generated"
                End If
                'in any case VICTIM LINK name is set identifiable by the IN LINK parameter that is unique
                LCGMultipleInterferers.Visibility = LayoutVisibility.Never
            End If

        End If
        'IF WE DEALING WITH AN INTERFERER SFCG SOURCE, THEN THE RELATIVE COLUMN MUST BE SHOWN
        If InterfererSourceSFCG = False Then
            ' This runs after all the branches above and sets interferer columns 3 to 5 again, so
            ' it decides their final visibility. Column 5 is shown only when the interferer source
            ' is SFCG.
            CardViewINterferer.Columns(3).Visible = Not (MultiInterfererButton.Checked And InterfererFilesTable.Rows.Count > 1)
            CardViewINterferer.Columns(4).Visible = MultiInterfererButton.Checked And InterfererFilesTable.Rows.Count > 1
            CardViewINterferer.Columns(5).Visible = False
        Else
            CardViewINterferer.Columns(3).Visible = False
            CardViewINterferer.Columns(4).Visible = False
            CardViewINterferer.Columns(5).Visible = True
        End If

        ' Generation needs at least one victim and one interferer row.
        ' GenerateSimulationFilesButton_Click reads Rows(0) of both tables and relies on this.
        If VictimFilesTable.Rows.Count > 0 And InterfererFilesTable.Rows.Count > 0 Then
            GenerateSimulationFilesButton.Enabled = True
        Else
            GenerateSimulationFilesButton.Enabled = False
        End If

        ' The grid refresh and the layout refresh come last, after all visibility changes are
        ' made.
        refreshGridView()

        LayoutControl1.Refresh()

    End Sub


    ''' <summary>
    ''' RemoveFile and RemoveAll take True for the victim side and False for the interferer side.
    ''' RefreshGUI must follow so that, for instance, removing an SFCG row enables the other buttons
    ''' again.
    ''' </summary>
    Private Sub RemoveVictimButton_Click(sender As Object, e As EventArgs) Handles RemoveVictimButton.Click
        RemoveFile(True)
        RefreshGUI()
    End Sub

    Private Sub RemoveInterfererButton_Click(sender As Object, e As EventArgs) Handles RemoveInterfererButton.Click
        RemoveFile(False)
        RefreshGUI()
    End Sub

    Private Sub RemoveAllVictimButton_Click(sender As Object, e As EventArgs) Handles RemoveAllVictimButton.Click
        RemoveAll(True)
        RefreshGUI()
    End Sub

    Private Sub RemoveAllInterferer_Click(sender As Object, e As EventArgs) Handles RemoveAllInterferer.Click
        RemoveAll(False)
        RefreshGUI()
    End Sub

    Private Sub GenerateSimulationFilesButton_Click(sender As Object, e As EventArgs) Handles GenerateSimulationFilesButton.Click
        GenerateSimulationFilesButton.Select()

        'If user clicks OK (not cancel) set generation parameters
        Dim goOn As Boolean = True
        Dim GeneratedFiles As New List(Of String())

        ' CloseEditor posts any value still being typed in a card, so the tables hold it before
        ' CheckGoAhead and the dialogs read them.
        CardViewINterferer.CloseEditor()
        CardViewVictim.CloseEditor()

        If CheckGoAhead() Then


            Dim figureDialog As TimeFrameForm = Nothing
            ' Checking only row 0 is enough. The SFCG buttons are enabled only while that side is
            ' empty, and an SFCG row then blocks any further additions on its side, so an SFCG row
            ' is always row 0.
            Dim CheckType As String = STRParameterToString(VictimFilesTable.Rows(0), "Type")

            If CheckType = "SFCG" Then
                'THIS MEANS THAT THERE IS A LINK FROM SFCG IN THE VICTIM SOURCE, AND THEREFORE IT IS NEEDED THE SFCGLINK AND A TRUE BOOL
                figureDialog = New TimeFrameForm(VictimFilesTable, InterfererFilesTable, SFCGlink, True)

            Else
                CheckType = STRParameterToString(InterfererFilesTable.Rows(0), "Type")
                If CheckType = "SFCG" Then
                    'THIS MEANS THAT THERE IS A LINK FROM SFCG IN THE INTERFERER SOURCE, AND THEREFORE IT IS NEEDED THE SFCGLINK AND A FALSE BOOL
                    figureDialog = New TimeFrameForm(VictimFilesTable, InterfererFilesTable, SFCGlink, False)
                Else
                    If STRParameterToString(VictimFilesTable.Rows(0), "Type") <> "SFCG" And STRParameterToString(InterfererFilesTable.Rows(0), "Type") <> "SFCG" Then
                        'NO LINK FROM SFCG IN EITHER SOURCE
                        figureDialog = New TimeFrameForm(VictimFilesTable, InterfererFilesTable)
                    End If
                End If
            End If


            ' The form stays hidden while the dialogs are open. It is shown again on every path,
            ' including cancel.
            Me.Hide()
            figureDialog.ShowDialog()
            ' A result other than OK or Cancel leaves goOn True and TimeFrameOverride unchanged.
            If figureDialog.DialogResult = DialogResult.OK Then
                TimeFrameOverride = figureDialog.getTimeFrameOverride
                figureDialog.Dispose()
            End If
            If figureDialog.DialogResult = DialogResult.Cancel Then
                goOn = False
                figureDialog.Dispose()
            End If

            'In this case we ask the user to profile the ANTENNA height based on the INTERFERENCE CRITERIA
            If goOn AndAlso SFCGtype = "VICTIM" Then
                ' The interference criteria step runs only when SFCGtype is "VICTIM", and it
                ' always passes True as the flag.
                Dim HeightDialog As InterferenceCriteriaForm = New InterferenceCriteriaForm(VictimFilesTable, InterfererFilesTable, SFCGlink, True)
                HeightDialog.ShowDialog()
                If HeightDialog.DialogResult = DialogResult.OK Then
                    InterferenceCriteriaOverride = HeightDialog.getInterferenceTable
                    HeightDialog.Dispose()
                End If
                If HeightDialog.DialogResult = DialogResult.Cancel Then
                    goOn = False
                    HeightDialog.Dispose()
                End If
            End If

            If goOn Then

                Dim sfd As New FolderBrowserDialog

                ' The folder dialog opens at HomeFolder.
                sfd.SelectedPath = HomeFolder

                If sfd.ShowDialog() = DialogResult.OK Then
                    GeneratedFiles = GenerateFiles(sfd.SelectedPath)
                    ' Each entry's element 0 is either a file name or "ERROR", and errors are left
                    ' out of the list. If every entry is an error, the popup still opens, with an
                    ' empty list.
                    If GeneratedFiles.Count > 0 Then

                        Dim ConfirmForm As MsgPopUp_SetFileGenerated = New MsgPopUp_SetFileGenerated
                        Dim Files As New List(Of String)
                        For k = 0 To GeneratedFiles.Count - 1
                            'THIS IF MEANS THAT THE FILE NAMED ARE STORED IN THE FILE LIST TO BE SHOWN TO THE USER
                            If Not GeneratedFiles.Item(k)(0) = "ERROR" Then Files.Add(GeneratedFiles.Item(k)(0))
                        Next
                        ConfirmForm.addFiles(Files)
                        ConfirmForm.ShowDialog()
                        ConfirmForm.Dispose()
                    End If
                End If
                sfd.Dispose()
            End If

            Me.Show()
        Else

            ' Shown when CheckGoAhead rejects the current entries.
            Dim m As MsgPopUp = New MsgPopUp("WARNING  | " + vbCrLf + vbCrLf + "PLEASE SETS NAME ID")
            m.ShowDialog()
            m.Dispose()
        End If

    End Sub
End Class
