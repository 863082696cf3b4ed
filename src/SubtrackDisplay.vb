' Designer half of a DevExpress form that declares its buttons, grid-choice combo box, print
' dialog, layout items, a simulation reference and two public events. Dispose releases the
' designer's component container before the base form cleans up.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports DevExpress.XtraLayout
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SubtrackDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal, not during finalization, and only
        ' if the designer created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are released even when no
        ' container exists.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents Image As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Print As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIImage As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ChooseGrid As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIGrid As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem

#Region "Declartation"
    Private SimulationObj As SimulationCls
#End Region

    ''' <summary>
    ''' Subscribers attach with AddHandler or WithEvents, and the delegate types fix the arguments
    ''' each event passes.
    ''' </summary>
    Public Event CloseEvent As CloseEventEventHandler
    Public Event Interaction As InteractionEventHandler

End Class
