''' <summary>Reports on the complete DataSets, exported as a caller exports them.</summary>
Public Class BaseReportsTests

    <Fact>
    Public Sub AUConclusionPrintsEachAnalysisWithItsOwnRecommendationInTheBaseFrame()
        Dim report As New AUConclusion()
        Dim data As dsMainReport = CType(report.DataSource, dsMainReport)
        data.Analyses.AddAnalysesRow("A1", "Fire", 1, "", "", "", 1, 1, "", "", "", "Routes blocked", "Clear the routes")
        data.Analyses.AddAnalysesRow("A2", "Desks", 1, "", "", "", 1, 1, "", "", "", "Desks too low", "Buy desks")

        Dim page As String = Export(report)
        Dim first As Integer = page.IndexOf("Routes blocked")
        Dim second As Integer = page.IndexOf("Desks too low")
        ' IndexOf returns -1 when the text is missing, so these checks fail if either analysis is
        ' absent, and second > first fixes their order.
        Assert.True(first > 0 AndAlso second > first)
        ' InRange is inclusive. The first recommendation must fall between its own analysis and
        ' the next one, which ties each recommendation to its analysis.
        Assert.InRange(page.IndexOf("Clear the routes"), first, second)
        Assert.True(page.IndexOf("Buy desks") > second)
        Assert.Contains("<img class=""XRPicBaseLogo"" src=""data:image/png;base64,", page)
        ' The expected date is computed with the current culture at assertion time, so it matches
        ' only when the export runs on the same day.
        Assert.Equal(Date.Today.ToShortDateString(), TextOf(page, "XrBasePageInfoDateTime"))
        Assert.Equal("1", TextOf(page, "XrPageInfo1"))
    End Sub

    <Fact>
    Public Sub AUDuplicateMeasurePrintsItsCaptionsWithoutData()
        Dim page As String = Export(New AUDuplicateMeasure())
        Assert.Equal("Duplicate measure", TextOf(page, "XrLabel1"))
        ' This position is passed to the next two lookups as a start offset, so they search only
        ' after the XrLabelMeasure control.
        Dim measure As Integer = page.IndexOf("class=""XrLabelMeasure""")
        Assert.Equal("Measure", TextOf(page, "XrLabelMeasure"))
        Assert.Equal("Deficiency level", TextOf(page, "XrLabelDeficiencyLevelText", measure))
        Assert.Equal("Deficiency", TextOf(page, "XrLabelDeficiency", measure))
    End Sub

End Class
