' Declares the controls and state of a DevExpress form that shows victim and interferer
' information, link budgets, interference columns and geometry columns as label controls placed in
' layout groups. Label fields pair with layout items that position them inside one layout control.
' Private fields hold a system object, a statistics object, two colour-markup prefixes and a
' carrier-only flag, and a public string list is created with each instance. The constructor
' builds the controls, and Dispose releases the component container before the base form's
' resources.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LinkDisplayForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Root layout control; each LayoutControlItem below places one label, and WithEvents lets
    ''' methods attach to these controls with Handles clauses.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents InfoLabelVictim As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InfoValueVictim As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LinkBudgetLabelV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents VictimLinkBudget As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGInfoVictim As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIInfoLabelVictim As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIInfoValueVictim As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGLinkBudgetVictim As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCILinkBudgetVLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVictimLinkBudget As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents InterfererLinkBudget As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIInterfererLinkBudget As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents InfoValueInterferer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIInfoValueInterferer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents InterferenceLabel As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Column header labels for the interference group, each positioned by the matching LCI item
    ''' declared below.
    ''' </summary>
    Friend WithEvents ColumnNoIo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnCI As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnEsNoIo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnCaNI As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGInterference As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIInterferenceLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCINoIo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEsNoIo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICaNI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Header labels for the geometry columns, positioned by the LCIColumnID and LCIgeometry items.
    ''' </summary>
    Friend WithEvents ColumnID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnLatitude As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnX As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnY As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnZ As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnLongitude As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnAltitude As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GeomLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGGeometry As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIColumnID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIgeometry6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIColumnGeomLabel As DevExpress.XtraLayout.LayoutControlItem

#Region "Variables"
    ''' <summary>
    ''' Starts as Nothing because the constructor does not assign it, so it must be set before any
    ''' member dereferences it.
    ''' </summary>
    Private SystemObj As SystemCls
    Private ResultsStatisticsObj As ResultsStatisticsCls
    ''' <summary>
    ''' Opening DevExpress colour tag with RGB components; when a LabelControl allows HTML strings,
    ''' text after it is drawn in that colour until a closing colour tag.
    ''' </summary>
    Private RedColor As String = "<color=153,0,0>"
    Private GreenColor As String = "<color=0,153,0>"
    ''' <summary>
    ''' Starts False for every new form instance.
    ''' </summary>
    Private isCarrierOnly As Boolean = False
    ''' <summary>
    ''' Created as an empty list with each form instance, so callers can add lines without creating
    ''' it first.
    ''' </summary>
    Public OutFile As New List(Of String)
#End Region

    ''' <summary>
    ''' InitializeComponent must run first so the control fields are populated before any later code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips Dispose when no container was created, and disposing is False on the
        ' finalizer path, where managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always releases its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
