' Designer half of a DevExpress XtraForm that holds the component container released on disposal,
' the layout items, buttons, text editors and label declared as event-bound fields, and a public
' ActionHome event for outside listeners.
Imports System.Security.Permissions
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SetupForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Runs only on an explicit dispose, not from a finalizer; components stays Nothing when
        ' the designer adds no container-owned components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, even when components is Nothing, so the form's own handle and
        ' child controls are released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the partial class attach handlers with Handles clauses;
    ''' assigning a new instance moves those handlers to it.
    ''' </summary>
    Friend WithEvents LCIGSOUtilities1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIGSOUtilities2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SaveAsButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISaveButton1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SetupFile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCISetupFileLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Label1 As Label
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IoProbability As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIP1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IoCritName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCII5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IFICProtBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIIFICBtn As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' RaiseEvent on this does nothing when no handler has been added.
    ''' </summary>
    Public Event ActionHome As ActionHomeEventHandler

End Class
