''' <summary>The complete DataSets, filled and read as a caller does.</summary>
Public Class DataSetsTests

    ''' <summary>Writes a DataSet as XML and reads it into a new instance of its class.</summary>
    Friend Shared Function RoundTrip(Of T As {DataSet, New})(ByVal data As T) As T
        ' The New constraint on T lets the copy be the same typed DataSet class, so it carries
        ' that class's tables, column types and relations.
        Dim copy As New T()
        Using stream As New MemoryStream()
            ' WriteXml writes only the data by default. ReadXml then relies on the typed copy's
            ' own schema to restore column types and relations.
            data.WriteXml(stream)
            ' The stream must be rewound after writing, or ReadXml starts at the end and reads
            ' nothing.
            stream.Position = 0
            copy.ReadXml(stream)
        End Using
        Return copy
    End Function

    <Fact>
    Public Sub MainReportRelatesAnalysesAndParticipantsAndRoundTrips()
        Dim data As New dsMainReport()
        Dim fire As dsMainReport.AnalysesRow = data.Analyses.AddAnalysesRow("A1", "Fire", 1, "", "", "Lea", 1, 1, "", "Acme", "", "Blocked", "Clear")
        data.Analyses.AddAnalysesRow("A2", "Desks", 1, "", "", "Bo", 1, 1, "", "Acme", "", "Low", "Raise")
        data.AnalysisParticipants.AddAnalysisParticipantsRow(10, fire, "Ann", "Safety", "G", "ann@example.org", #1/2/2026#, "lea")
        data.AnalysisParticipants.AddAnalysisParticipantsRow(11, fire, "Ben", "Works", "G", "ben@example.org", #1/3/2026#, "lea")

        Assert.Equal({"Ann", "Ben"}, fire.GetAnalysisParticipantsRows().Select(Function(p) p.AnalysisParticipantName))
        ' The parent property is named RiskAssessmentsRow although its parent table is Analyses.
        ' Assert.Same requires the very same row object to come back.
        Assert.Same(fire, data.AnalysisParticipants.FindByAnalysisParticipantID(11).RiskAssessmentsRow)

        Dim copy As dsMainReport = RoundTrip(data)
        Assert.Equal(2, copy.Analyses.Count)
        ' The lookup by the original key works only because AnalysisID survives the XML round
        ' trip.
        Dim fireCopy As dsMainReport.AnalysesRow = copy.Analyses.FindByAnalysisID(fire.AnalysisID)
        Assert.Equal("Clear", fireCopy.AnalysisRecommendation)
        Assert.Equal(2, fireCopy.GetAnalysisParticipantsRows().Length)
        Assert.Equal(#1/3/2026#, copy.AnalysisParticipants.FindByAnalysisParticipantID(11).AnalysisParticipantModifiedDateTime)
    End Sub

    <Fact>
    Public Sub AnalysisAnswerDiagramRelatesChaptersAnswersAndDiagramsAndRoundTrips()
        Dim data As New dsAnalysisAnswerDiagram()
        Dim chapter As dsAnalysisAnswerDiagram.ChaptersRow = data.Chapters.AddChaptersRow("C1", "Fire")
        data.Chapters.AddChaptersRow("C2", "Office")
        Dim answer As dsAnalysisAnswerDiagram.AnalysisAnswerRow = data.AnalysisAnswer.AddAnalysisAnswerRow("A1", chapter, "T1", "Yes/No", "", "3", "", "1", "2", "0", "", "", "", "", "", "", "", "", "", "1", "", "", "", "", "", "")
        data.Diagram.AddDiagramRow("D1", "Yes", "1", answer)
        data.Diagram.AddDiagramRow("D2", "No", "2", answer)

        Assert.Same(answer, chapter.GetAnalysisAnswerRows().Single())
        Assert.Same(chapter, answer.ChaptersRow)
        Assert.Equal({"Yes", "No"}, answer.GetDiagramRows().Select(Function(d) d.Description))
        Assert.Same(answer, data.Diagram.FindByDiagramID("D2").AnalysisAnswerRow)

        Dim copy As dsAnalysisAnswerDiagram = RoundTrip(data)
        ' C2 had no answers before, and after the round trip it still has none, so the restored
        ' relation does not attach rows to the wrong chapter.
        Assert.Empty(copy.Chapters.FindByChapterID("C2").GetAnalysisAnswerRows())
        Dim answerCopy As dsAnalysisAnswerDiagram.AnalysisAnswerRow = copy.Chapters.FindByChapterID("C1").GetAnalysisAnswerRows().Single()
        ' The value "2" given when the answer was added is read back through the _2Value property.
        Assert.Equal("2", answerCopy._2Value)
        Assert.Equal(2, answerCopy.GetDiagramRows().Length)
    End Sub

    Private Shared Function AddLine(ByVal data As dsActionPlanReport, ByVal addedBy As String) As dsActionPlanReport.ActionPlanLinesRow
        ' Every column gets a fixed value except addedBy, so the tests below can vary that one
        ' column alone.
        Return data.ActionPlanLines.AddActionPlanLinesRow(1, 7, 1, 1, 100D, 50D, "", "", "", "", 1, #1/2/2026#, addedBy, #1/3/2026#, "lea", "Fence the yard", "", "", 150D, 3, "10", "-20", "30", "40", "50", #2/1/2026#, #3/1/2026#, "High", "", "Yes", #3/2/2026#, "lea", "")
    End Function

    <Fact>
    Public Sub ActionPlanReportRoundTripsItsLines()
        Dim data As New dsActionPlanReport()
        AddLine(data, "lea")
        ' Single throws if the round trip lost or duplicated the line.
        Dim line As dsActionPlanReport.ActionPlanLinesRow = RoundTrip(data).ActionPlanLines.Single()
        Assert.Equal("Fence the yard", line.MeasureDescription)
        Assert.Equal(150D, line.CostSummary)
        Assert.Equal(#3/1/2026#, line.EstimatedProjectEnd)
    End Sub

    <Fact>
    Public Sub ActionPlanReportRefusesAnAddedByOverTenCharacters()
        Dim data As New dsActionPlanReport()
        ' Eleven characters exceed the column's ten-character limit. ThrowsAny also accepts
        ' exceptions derived from ArgumentException.
        Assert.ThrowsAny(Of ArgumentException)(Sub() AddLine(data, "abcdefghijk"))
        ' The rejected add leaves no partial row in the table.
        Assert.Empty(data.ActionPlanLines)
        ' Exactly ten characters is accepted, which marks the boundary of the limit.
        Assert.Equal("abcdefghij", AddLine(data, "abcdefghij").AddedBy)
    End Sub

End Class
