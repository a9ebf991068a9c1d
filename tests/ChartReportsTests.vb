''' <summary>The chart reports, exported as a caller exports them.</summary>
Public Class ChartReportsTests

    ''' <summary>The series names and point texts of the first chart on the page, in order.</summary>
    Private Shared Function ChartLines(ByVal page As String) As List(Of String)
        ' The pattern captures the text of divs whose class is exactly "series" or "point" and
        ' whose content has no tags. Matches keep document order, so each series name is followed
        ' by its points, and HtmlDecode turns entities back into plain text.
        Return Text.RegularExpressions.Regex.Matches(page, "<div class=""(?:series|point)"">([^<]*)</div>").Cast(Of Text.RegularExpressions.Match)().Select(Function(m) Net.WebUtility.HtmlDecode(m.Groups(1).Value)).ToList()
    End Function

    Private Shared Function FindChart(ByVal controls As IEnumerable(Of XRControl)) As XRChart
        ' Depth-first search: charts at the current level come first, then each control's children
        ' are searched recursively. FirstOrDefault skips the Nothing returned by branches without
        ' a chart, and it returns Nothing when no chart exists anywhere.
        Return controls.OfType(Of XRChart)().Concat(controls.Select(Function(c) FindChart(c.Controls))).FirstOrDefault(Function(c) c IsNot Nothing)
    End Function

    <Fact>
    Public Sub APTimePlanChartsEachLineFromStartToEndAndToItsImplementationWithTheSharedLook()
        Dim report As New APTimePlan()
        Dim lines As dsActionPlanReport.ActionPlanLinesDataTable = CType(report.DataSource, dsActionPlanReport).ActionPlanLines
        For Each measure As String In {"Fence", "Signs", "Alarm"}
            ' Every line gets the same dates. Going by the expected chart lines, #2/1/2026# to
            ' #3/1/2026# becomes the planned span and #2/15/2026# the implementation date.
            lines.AddActionPlanLinesRow(1, 1, 1, 1, 0D, 0D, "", "", "", "", 1, #1/1/2026#, "", #1/1/2026#, "", measure, "", "", 0D, 0, "", "", "", "", "", #2/1/2026#, #3/1/2026#, "", "", "", #2/15/2026#, "", "")
        Next
        ' The second line (Signs) loses its implementation date, so Series 2 below holds only
        ' Fence and Alarm.
        lines(1).SetImplementedDateNull()
        Dim chart As XRChart = FindChart(report.Bands)
        ' The borders are set to All before export, and the check at the end expects None, so
        ' exporting applies the shared look over this setting.
        chart.Borders = DevExpress.XtraPrinting.BorderSide.All

        Dim page As String = Export(report)
        Assert.Equal("Time plan", TextOf(page, "XrLabel4"))
        Dim start As String = #2/1/2026#.ToShortDateString() & " - "
        Assert.Equal({"Series 1", "Fence: " & start & #3/1/2026#.ToShortDateString(), "Signs: " & start & #3/1/2026#.ToShortDateString(), "Alarm: " & start & #3/1/2026#.ToShortDateString(),
                      "Series 2", "Fence: " & start & #2/15/2026#.ToShortDateString(), "Alarm: " & start & #2/15/2026#.ToShortDateString()}, ChartLines(page))
        Assert.Equal(DevExpress.XtraPrinting.BorderSide.None, chart.Borders)
    End Sub

    <Fact>
    Public Sub AUDistributionOfAnswersChartShowsThreeSeriesOfEachAnswerTypesCounts()
        Dim report As New AUDistributionOfAnswersChart()
        Dim chart As XRChart = FindChart(report.Bands)
        ' The chart has its own DataSource, separate from the report's, so the rows must go into
        ' the chart's data set.
        Dim data As dsAnalysisAnswerDiagram = CType(chart.DataSource, dsAnalysisAnswerDiagram)
        Dim chapter As dsAnalysisAnswerDiagram.ChaptersRow = data.Chapters.AddChaptersRow("C1", "Fire")
        Dim answers As dsAnalysisAnswerDiagram.AnalysisAnswerDataTable = data.AnalysisAnswer
        ' The counts "4","1","0" (and "2","3","5" below) feed Series 1, 2 and 3 in turn, as the
        ' expected chart lines show for each answer type.
        answers.AddAnalysisAnswerRow("A1", chapter, "T1", "Yes/No", "", "", "", "4", "1", "0", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
        answers.AddAnalysisAnswerRow("A2", chapter, "T2", "Scale", "", "", "", "2", "3", "5", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")

        Dim page As String = Export(report)
        Assert.Equal("Distribution of answers", TextOf(page, "lblChartHeader"))
        Assert.Equal({"Series 1", "Yes/No: 4", "Scale: 2", "Series 2", "Yes/No: 1", "Scale: 3", "Series 3", "Yes/No: 0", "Scale: 5"}, ChartLines(page))
    End Sub

End Class
