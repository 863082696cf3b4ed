Imports DevExpress.XtraCharts
Imports System.Drawing.Imaging

Partial Public Class ChartPNG

    ''' <summary>
    ''' Exports a clone of the spectrum chart with the common styling and 4 px lines. The victim's
    ''' carrier and data loop windows stay in the image only when the flag says the victim has that
    ''' loop, as SpectrumDisplay decides.
    ''' </summary>
    Public Function ExportSpectrum(ByVal filepath As String, ByVal CarrierWindow As Boolean, ByVal DataWindow As Boolean) As Boolean
        Try
            Chart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False
            Chart.Size = New Size(PngWidth, PngHeight)
            Chart.Padding.All = 0
            diagram = Chart.Diagram
            diagram.AxisX.Title.Font = New Font("Tahoma", 19)
            diagram.AxisY.Title.Font = New Font("Tahoma", 19)
            Chart.Titles(0).Font = New Font("Tahoma", 22)
            diagram.AxisX.Label.Font = New Font("Tahoma", 18)
            diagram.AxisY.Label.Font = New Font("Tahoma", 18)
            Chart.Legend.Font = New Font("Tahoma", 19)
            Chart.Legend.HorizontalIndent = 0
            Chart.Legend.VerticalIndent = 0
            Chart.Legend.TextOffset = 2
            Chart.Legend.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.True
            For j = 0 To Chart.Series.Count - 1
                If Chart.Series(j).View.ToString() = "Line" Then DirectCast(Chart.Series(j).View, LineSeriesView).LineStyle.Thickness = 4
                If Chart.Series(j).Name = "VR Carrier Loop Window" Then Chart.Series(j).Visible = CarrierWindow
                If Chart.Series(j).Name = "VR Data Loop Window" Then Chart.Series(j).Visible = DataWindow
            Next
            Chart.ExportToImage(filepath, ImageFormat.Png)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

End Class
