' Designer half of a DevExpress map form that releases its designer component container on
' disposal and keeps a reference to a SimulationCls object.
Imports System.Drawing.Imaging
Imports DevExpress.Data
Imports DevExpress.Map
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraMap
Imports DevExpress.XtraMap.Native
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraRichEdit.Utils
Imports ALRILIXInternalLibrary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MapDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, and only if the container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' It starts as Nothing, since no initializer is given.
    ''' </summary>
    Private SimulationObj As SimulationCls

End Class
