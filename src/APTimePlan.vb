Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

''' <summary>
''' Report built on BaseReport whose timetable chart is styled through ReportsLookAndFeel before
''' printing.
''' </summary>
Public Class APTimePlan
    Inherits BaseReport


    Private Sub XrTimeTableChart_CustomDrawSeriesPoint(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs) Handles XrTimeTableChart.CustomDrawSeriesPoint
        Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles the report's own BeforePrint event, so the chart styling is applied before the
    ''' report is printed.
    ''' </summary>
    Private Sub APTimeTable_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles Me.BeforePrint
        Try
            ' Any exception thrown here is caught and discarded, so printing continues even if
            ' styling the chart fails.
            ReportsLookAndFeel.InitChart(XrTimeTableChart)
        Catch ex As Exception

        End Try
    End Sub

End Class
