''' <summary>
''' The look the reports' charts share.
''' </summary>
Public Class ReportsLookAndFeel

    ''' <summary>
    ''' Gives a chart the shared look: no borders, as chartAllAnswers has.
    ''' </summary>
    Public Shared Sub InitChart(ByVal chart As DevExpress.XtraReports.UI.XRChart)
        chart.Borders = DevExpress.XtraPrinting.BorderSide.None
    End Sub

End Class
