' Declares the controls and layout items of a DevExpress form for managing multiple runs: labels
' and a progress bar, two combo boxes, a check button, layout groups and empty spacers. It also
' holds four private fields for form state: two integers, a simulation object and an interference
' chart display. Dispose releases the component container before handing over to the base form.
Imports System.ComponentModel
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Card

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MultiRunManagerForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container may be Nothing when no components were added, and it is only released on
        ' an explicit dispose, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called whether or not the container existed, so the base form still frees its own
        ' controls and handle.
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents LabelSim As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCISim As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIBarSim As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelMulti As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIMulti As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ProgressBarMulti As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LCGOnGoing As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIBarMulti As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CONTACTvsSIMULATION As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents REFERENCEbw As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents IoModeFromFile As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Nothing in this part of the class assigns these fields, so they start at zero or Nothing.
    ''' </summary>
    Private NumberOfFiles As Integer
    Private SelectedFile As Integer
    Private simulationObj As SimulationCls
    Private InterferenceChartObj As InterferanceStatsDisplay

End Class
