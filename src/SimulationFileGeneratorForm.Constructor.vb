' Creates the form's two in-memory tables, one for victim files and one for interferer files, and
' binds each to its own card view. In those views, only the link name can be edited, plus the
' subset ID for interferers; every other column is read-only. RefreshGUI runs last, after both
' bindings are in place.
Imports DevExpress.XtraEditors
Partial Public Class SimulationFileGeneratorForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public VictimFilesTable As New DataTable
    Public InterfererFilesTable As New DataTable
    Private SFCGpath As String = ""
    Private SFCGtype As String = ""


    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.


        VictimFilesTable.Columns.Add("Name", GetType(String))
        VictimFilesTable.Columns.Add("Filepath", GetType(String))
        VictimFilesTable.Columns.Add("Type", GetType(String))
        VictimFilesTable.Columns.Add("LinkName", GetType(String))
        VictimFilesTable.Columns.Add("Number of links", GetType(String))

        InterfererFilesTable.Columns.Add("Name", GetType(String))
        InterfererFilesTable.Columns.Add("Filepath", GetType(String))
        InterfererFilesTable.Columns.Add("Type", GetType(String))
        InterfererFilesTable.Columns.Add("LinkName", GetType(String))
        ' SubsetID sits at index 4 here, so the interferer table's Number of links column is at
        ' index 5, one position later than in the victim table.
        InterfererFilesTable.Columns.Add("SubsetID", GetType(String))
        InterfererFilesTable.Columns.Add("Number of links", GetType(String))

        GridControlVictim.DataSource = VictimFilesTable
        ' PopulateColumns makes one view column per table column, in table order, so the
        ' index-based settings below depend on the column order above; inserting a table column
        ' would shift them.
        CardViewVictim.PopulateColumns()
        CardViewVictim.Columns.Item(0).OptionsColumn.ReadOnly = True
        CardViewVictim.Columns.Item(0).Visible = False
        CardViewVictim.Columns.Item(1).OptionsColumn.ReadOnly = True
        CardViewVictim.Columns.Item(1).Visible = False
        CardViewVictim.Columns.Item(2).OptionsColumn.ReadOnly = True
        CardViewVictim.Columns.Item(2).Visible = False
        CardViewVictim.Columns.Item(3).OptionsColumn.ReadOnly = False
        CardViewVictim.Columns.Item(3).Visible = True
        CardViewVictim.Columns.Item(3).Caption = "Link name [edit]"
        ' Visible is not set here, so Number of links keeps its populated visibility and stays
        ' shown but read-only.
        CardViewVictim.Columns.Item(4).OptionsColumn.ReadOnly = True

        GridControlInterferer.DataSource = InterfererFilesTable
        CardViewINterferer.PopulateColumns()
        CardViewINterferer.Columns.Item(0).OptionsColumn.ReadOnly = True
        CardViewINterferer.Columns.Item(0).Visible = False
        CardViewINterferer.Columns.Item(1).OptionsColumn.ReadOnly = True
        CardViewINterferer.Columns.Item(1).Visible = False
        CardViewINterferer.Columns.Item(2).OptionsColumn.ReadOnly = True
        CardViewINterferer.Columns.Item(2).Visible = False
        CardViewINterferer.Columns.Item(3).OptionsColumn.ReadOnly = False
        CardViewINterferer.Columns.Item(3).Visible = True
        CardViewINterferer.Columns.Item(3).Caption = "Link name [edit]"
        CardViewINterferer.Columns.Item(4).OptionsColumn.ReadOnly = False
        CardViewINterferer.Columns.Item(4).Visible = True
        CardViewINterferer.Columns.Item(4).Caption = "Subset ID [edit]"
        CardViewINterferer.Columns.Item(5).OptionsColumn.ReadOnly = True
        ' When the form is shown modally, clicking Cancel closes it with DialogResult.Cancel.
        CancelBtn.DialogResult = DialogResult.Cancel

        ' Called only after both data sources are assigned, so the refresh sees the bound tables,
        ' which are still empty.
        RefreshGUI()

    End Sub


End Class
