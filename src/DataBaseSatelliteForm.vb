' Partial half of a DevExpress XtraForm: it releases the form's designer components when disposed,
' holds the layout items, spacers and two buttons that make up the screen, and keeps private
' fields for a chosen DataSet, DataTable and DataRow, a count, a file path and a name, plus a
' public CloseEvent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DataBaseSatelliteForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose, and it can be Nothing when the
        ' designer added no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are freed even when no
        ' container exists.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these items through Handles clauses.
    ''' </summary>
    Friend WithEvents LCIApogee As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPerigee As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRightAscension As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMeanAnomaly As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEccentricity As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPerigeeArg As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRevolutionTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITrueAnomaly As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIInclination As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITrueAnomaly1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEpochDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CloseWindow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIClose As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TLEButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIClean1 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' The declarations do not tie these three to each other, so their consistency must be kept
    ''' wherever they are assigned.
    ''' </summary>
    Private SelectedDB As DataSet
    Private SelectedTable As DataTable
    Private SelectedSatellite As DataRow
    Private NumberOfSatellites As Integer
    Private DBfilepath As String
    Private DBname As String
    ''' <summary>
    ''' RaiseEvent on this event does nothing when no handler is subscribed.
    ''' </summary>
    Public Event CloseEvent As CloseEventEventHandler 'Send DB to the Main Frame

End Class
