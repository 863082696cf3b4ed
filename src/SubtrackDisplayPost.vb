' Designer-generated half of a DevExpress form that declares its layout items, print dialog and
' grid selector, and releases the designer's component container when the form is disposed.
Imports DevExpress.XtraCharts
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SubtrackDisplayPost
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit dispose (disposing True) touches the container, and it may be Nothing
        ' if the designer never created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base form still frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents PrintDialog1 As PrintDialog
    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers to this combo box.
    ''' </summary>
    Friend WithEvents ChooseGrid As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIGrid As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem

    Private SimulationObj As SimulationCls

End Class
