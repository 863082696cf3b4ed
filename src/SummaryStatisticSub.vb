' A DevExpress form that declares its label and layout controls, plus private fields for a
' simulation object, selected interference and visibility results, and a list of string arrays.
' The constructor builds the controls, and Dispose releases the component container before the
' base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SummaryStatisticSub
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit dispose, and is skipped when it was never
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every case, after the container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelMarginColumn5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIColumn2IVT2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIColumn2IVT3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelMarginCol2Header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGInterferenceCriteria As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelMarginCol3Header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelMarginCol4Header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelMarginCol5Header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem

    Private SimulationObj As SimulationCls
    Private SelectedInterferenceResults As ResultsStatisticsCls
    Private SelectedVisibilityResults As ResultsStatisticsCls

    ''' <summary>
    ''' The list starts empty rather than Nothing, so it can be read before anything is added.
    ''' </summary>
    Private ResultsInfoList As New List(Of String())

    ''' <summary>
    ''' The controls declared above exist only after InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
