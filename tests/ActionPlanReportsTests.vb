''' <summary>The action plan reports, exported as a caller exports them.</summary>
Public Class ActionPlanReportsTests

    ''' <summary>The HTML of each printed table row of this class.</summary>
    Private Shared Function Rows(ByVal page As String, ByVal rowClass As String) As List(Of String)
        Return page.Split({"<tr class=""" & rowClass & """>"}, StringSplitOptions.None).Skip(1).Select(Function(r) r.Substring(0, r.IndexOf("</tr>"))).ToList()
    End Function

    <Fact>
    Public Sub APCostsPrintsLinesByCostSummaryWithNegativeAmountsRedAndTheIconOnlyWhenImplemented()
        Dim report As New APCosts()
        Dim lines As dsActionPlanReport.ActionPlanLinesDataTable = CType(report.DataSource, dsActionPlanReport).ActionPlanLines
        For Each line As Object() In {New Object() {"Fence", 200D, "Yes", "20"}, New Object() {"Alarm", 100D, Nothing, "30"}, New Object() {"Signs", 300D, "-", "-50"}}
            lines.AddActionPlanLinesRow(1, 1, 1, 1, 0D, 0D, "", "", "", "", 1, #1/1/2026#, "", #1/1/2026#, "", CStr(line(0)), "", "", CDec(line(1)), 0, CStr(line(3)), "1", "2", "3", "4", #1/1/2026#, #1/1/2026#, "", "", CStr(line(2)), #1/1/2026#, "", "")
        Next
        lines(1).SetIsImplementedNull()

        Dim printed As List(Of String) = Rows(Export(report), "XrTableRow10")
        Assert.Equal({"Signs", "Fence", "Alarm"}, printed.Select(Function(r) TextOf(r, "XrTableCell20")))
        Assert.Equal({"-50", "20", "30"}, printed.Select(Function(r) TextOf(r, "XrTableCellBEY1")))
        Assert.Equal("4", TextOf(printed(0), "XrTableCellBEY5"))
        Assert.Equal({True, False, False}, printed.Select(Function(r) r.Contains("class=""XrTableCellBEY1"" style=""color:#FF0000""")))
        Assert.False(printed.Any(Function(r) r.Contains("class=""XrTableCellBEY2"" style")))
        Assert.Equal({False, True, False}, printed.Select(Function(r) r.Contains("<img class=""XrPicIsImplemented""")))
    End Sub

    ''' <summary>A deficiency level with one answer, its measure and the measure's AP lines.</summary>
    Private Shared Function AddChain(ByVal data As dsAPFull, ByVal level As Integer, ByVal answerID As Integer, ByVal point As String, ByVal comment As String, ByVal measure As String) As dsAPFull.AnswerMeasuresRow
        Dim levelRow As dsAPFull.DeficiencyValueListRow = If(data.DeficiencyValueList.FindByDeficiencyIndex(level), data.DeficiencyValueList.AddDeficiencyValueListRow(level, "Level " & level))
        Dim answer As dsAPFull.AnswerDeficienciesRow = data.AnswerDeficiencies.AddAnswerDeficienciesRow(answerID, "No", 0, "", True, "", levelRow, comment, 1, "", True, #1/1/2026#, "", #1/1/2026#, "", 1, answerID, point)
        Return data.AnswerMeasures.AddAnswerMeasuresRow(answerID * 10, measure, level * 10, True, #1/1/2026#, "", answer)
    End Function

    <Fact>
    Public Sub APMeasureCostsPrintsEachLinesCostsFormattedWithNegativeCostsRed()
        Dim report As New APMeasureCosts()
        Dim data As dsAPFull = CType(report.DataSource, dsAPFull)
        Dim measure As dsAPFull.AnswerMeasuresRow = AddChain(data, 1, 1, "Door", "", "Rehang door")
        data.APLines.AddAPLinesRow(measure, 1, "", False, "", #1/1/2026#, "", "", "", #1/1/2026#, "", "", True, 1234, -50, "Hinges bought", "Building", 0, "Rehang door", "", "", 1, "", 7, 1, 0, #1/1/2026#, "")
        data.APLines.AddAPLinesRow(measure, 2, "", False, "", #1/1/2026#, "", "", "", #1/1/2026#, "", "", True, -80, 90, "Refund", "Office", 0, "Paint door", "", "", 1, "", 2, 1, 0, #1/1/2026#, "")

        Dim page As String = Export(report)
        Dim printed As List(Of String) = Rows(page, "XrTableRow2")
        Assert.Equal({"Rehang door", "7", String.Format("{0:n}", 1234), String.Format("{0:n}", -50)}, {TextOf(printed(0), "XrTableCell4"), TextOf(printed(0), "XrTableCell5"), TextOf(printed(0), "XrTableCellAPCost"), TextOf(printed(0), "XrTableCellAPDamageCost")})
        Assert.Equal({"Paint door", String.Format("{0:n}", -80), String.Format("{0:n}", 90)}, {TextOf(printed(1), "XrTableCell4"), TextOf(printed(1), "XrTableCellAPCost"), TextOf(printed(1), "XrTableCellAPDamageCost")})
        Assert.Equal({False, True}, printed.Select(Function(r) r.Contains("class=""XrTableCellAPCost"" style=""color:#FF0000""")))
        Assert.Equal({True, False}, printed.Select(Function(r) r.Contains("class=""XrTableCellAPDamageCost"" style=""color:#FF0000""")))
        AssertInOrder(page, "Building", "Hinges bought", "Paint door", "Office", "Refund")
    End Sub

    <Fact>
    Public Sub APMeasureListPrintsEachLevelWithItsAnswersAndTheirMeasures()
        Dim report As New APMeasureList()
        Dim data As dsAPFull = CType(report.DataSource, dsAPFull)
        AddChain(data, 2, 1, "Door", "Door locked", "Rehang door")
        AddChain(data, 1, 2, "Shelf", "Shelf loose", "Bolt shelf")

        AssertInOrder(Export(report), "Level 2", "Door locked", "Door", "Rehang door", "20", "Level 1", "Shelf loose", "Shelf", "Bolt shelf", "10")
    End Sub

End Class
