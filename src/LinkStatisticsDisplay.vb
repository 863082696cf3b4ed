' Holds the designer-side state of a DevExpress form: the layout items, text editors and buttons
' it arranges, six chart series, an XY diagram, a simulation and link object, an interface name
' string and four plot bounds. Dispose releases the designer's component container and then the
' base form.
Imports DevExpress.XtraCharts
Imports System.DateTime
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LinkStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this partial class attach handlers to these controls with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents LCIChartType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem22 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIBoxReferenceTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICDF As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIHistogram As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIBoxTimeSeriesKind As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents X1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents X2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AutoRangeBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Y2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Y1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCGPlotRange As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIX1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIX2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIY2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIY3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TXTButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIImage1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIChartType1 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' These six series are Private and not WithEvents, so they cannot be the target of Handles
    ''' clauses.
    ''' </summary>
    Private Series1 As DevExpress.XtraCharts.Series
    Private Series2 As DevExpress.XtraCharts.Series
    Private Series3 As DevExpress.XtraCharts.Series
    Private Series4 As DevExpress.XtraCharts.Series
    Private Series5 As DevExpress.XtraCharts.Series
    Private Series6 As DevExpress.XtraCharts.Series

    Private SimulationObj As SimulationCls
    Private NameInterf As String
    ''' <summary>
    ''' These four Double bounds start at 0 until code assigns them.
    ''' </summary>
    Private Xmin As Double
    Private Ymin As Double
    Private Xmax As Double
    Private Ymax As Double


    Private Diagram As XYDiagram
    Private LinkObj As LinkCls

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so components is never dereferenced when it is Nothing. This
        ' happens when the form owns no container, and on a finalizer call, where disposing is
        ' False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the form's own resources are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

End Class
