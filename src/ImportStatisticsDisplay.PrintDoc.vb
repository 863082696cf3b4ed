' Extends the ImportStatisticsDisplay form, a DevExpress XtraForm, with a field that holds a
' standard .NET PrintDocument.
Imports System

Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting

Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Configuration
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrintingLinks

Imports System.Drawing.Printing
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraCharts
Imports System.Windows
Imports DevExpress.XtraEditors.Repository
Imports System.Reflection.Emit

Partial Public Class ImportStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Declared WithEvents so methods of this class can handle its events, such as PrintPage,
    ''' through Handles clauses; it is Nothing until assigned, and Handles wiring moves to each new
    ''' object assigned.
    ''' </summary>
    Private WithEvents printDoc As System.Drawing.Printing.PrintDocument
End Class
