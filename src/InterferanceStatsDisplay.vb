' Declares the designer-side half of a DevExpress form: a Dispose override that releases the
' designer's component container before the base form, plus fields for layout items, a chart
' series and diagram, and display state such as chart, probability and interference type,
' reference bandwidth, a day range and several flags.
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports DevExpress.Utils

Imports DevExpress.XtraCharts.Native
Imports Dxper = DevExpress.XtraCharts
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class InterferanceStatsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container only exists once designer components are added, so it may be Nothing; when
        ' disposing is False, managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, even without a container, so the form's own controls and
        ' handle are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SetIoCriterionBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIIoCriteria As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SpaceBottomIo As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIChartType1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem

    Private SeriesObj As DevExpress.XtraCharts.Series

    Dim SimulationObj As SimulationCls

    Dim SelectedResults As ResultsStatisticsCls
    Dim ChartType As String
    Dim ProbabilityType As String
    Dim PreviousProbabilityType As String
    Dim InterferenceType As String
    Dim ReferenceBW As Single
    Dim ParameterToShow As String
    Dim isInitialized As Boolean
    Dim isAggregated As Boolean
    Dim isSubset As Boolean

    Dim StartDay As Integer
    Dim EndDay As Integer

    Dim YcdfMin As Double
    ''' <summary>
    ''' Created along with this form and public, so code outside the class can reach the same marker
    ''' instance.
    ''' </summary>
    Public MarkerFormObj As New InterferenceMarker
    Private diagram As DevExpress.XtraCharts.XYDiagram
    Private ChartPNGobj As New ChartPNG
    Private ManualScaleFlag As Boolean
    ''' <summary>
    ''' Each entry is a string array.
    ''' </summary>
    Dim ResultsInfoList As New List(Of String())

End Class
