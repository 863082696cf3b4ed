' Declares the designer half of a DevExpress XtraForm: the layout, label, button, check-button,
' text-box and grid fields that make up its interface, plus data fields the rest of the partial
' class can share. Two grids are each paired with a card view and with add, remove and remove-all
' buttons. A third grid uses a plain grid view, alongside a summary label and generate and cancel
' buttons. Dispose releases the designer component container first, then lets the base form
' dispose itself.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Windows.Forms
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.Utils.Controls
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Text
Imports DevExpress.Utils.Win
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.Data

Imports DevExpress.Images
Imports DevExpress.Utils.Gesture
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Drawing
Imports DevExpress.XtraPrinting
Imports System.Globalization.NumberFormatInfo
Imports DevExpress.DXperience.Demos
Imports DevExpress.XtraEditors.Repository


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SimulationFileGeneratorForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class attach to these controls with Handles
    ''' clauses, and Friend keeps them reachable from code in the same assembly.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' Grid and card view come in pairs: the grid holds the data source and the card view controls
    ''' how each row is shown as a card.
    ''' </summary>
    Friend WithEvents GridControlVictim As DevExpress.XtraGrid.GridControl
    Friend WithEvents CardViewVictim As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents AddVictimButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RemoveAllVictimButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RemoveVictimButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCGVictimGrid As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIClose1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIClose5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControlInterferer As DevExpress.XtraGrid.GridControl
    Friend WithEvents CardViewINterferer As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents AddInterfererButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RemoveAllInterferer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RemoveInterfererButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGInterfererGrid As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIClose2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIClose3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A CheckButton keeps a pressed or released state between clicks, unlike the SimpleButton
    ''' fields around it.
    ''' </summary>
    Friend WithEvents MultiInterfererButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GenerateSimulationFilesButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICancel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents InterferersName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGMultipleInterferers As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIInterferersName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AddVictimSFCGButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AddInterfererSFCGButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Unlike the two card-view grids above, this grid shows its rows through a standard
    ''' row-and-column GridView.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGSFCGLinks As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelSummary As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Public fields with no initializer, so each stays Nothing until some code assigns a table,
    ''' and any reader must allow for that.
    ''' </summary>
    Public TimeFrameOverride As DataTable
    Public InterferenceCriteriaOverride As DataTable
    ''' <summary>
    ''' Dim at class level makes these fields private to the form, so only members of this partial
    ''' class can read or replace them.
    ''' </summary>
    Dim SFCGds As DataSet
    Dim SFCGlink As DataTable

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call, which passes disposing as
        ' True. The Nothing check covers the case where no designer component was ever added to
        ' the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, whether or not the container existed, so the base XtraForm still
        ' releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
