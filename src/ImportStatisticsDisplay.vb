' Declares the layout groups, layout items, buttons, text boxes, combo box and label controls of a
' DevExpress form, and adds a chart diagram reference, a string field and a close event. The
' DesignerGenerated attribute marks the class as one the Windows Forms designer maintains. The
' controls are Friend WithEvents fields, so Handles clauses can bind to their events and code in
' the same assembly can reach them.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Security.Permissions
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ImportStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents. Assigning a new instance to one of these fields moves
    ''' any handlers bound with Handles from the old control to the new one. Until a field is
    ''' assigned, it holds Nothing.
    ''' </summary>
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CaNIBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EsNoIoBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CIBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NoIoBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents IoBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCICaNI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEsNoIo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCINoIo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIIo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents X1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Y2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Y1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents X2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AutoRangeBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCGPlotrange As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIX1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIY2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIY3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIX2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RemoveAllbutton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MoveUPButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIRemoveButton1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRemoveButton2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ChoiceLyneStyle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LegendInsideBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NOLegendBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LegendOutsideBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIImage1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIImage3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIImage2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents WarningLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents QuickImage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIImage4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ImportIoCritBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ScaleFactorBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIScaling As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Holds an XYDiagram from XtraCharts and starts as Nothing. Code that reads it must run after
    ''' it has been assigned.
    ''' </summary>
    Private diagram As XYDiagram
    Private CTorST As String
    ''' <summary>
    ''' RaiseEvent on this event calls each subscribed handler in turn, and does nothing when there
    ''' are no subscribers. The handler signature comes from the CloseEventEventHandler delegate.
    ''' </summary>
    Public Event CloseEvent As CloseEventEventHandler

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the form owns no container-managed components, so this
        ' check avoids a null dereference. When disposing is False, as on the finalizer path,
        ' managed objects are left alone because they may already have been finalized.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form still releases its window handle and its
        ' child controls even when there is no container.
        MyBase.Dispose(disposing)
    End Sub
End Class
