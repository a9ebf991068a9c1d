''' <summary>The typed DataSet dsAPFull, filled, navigated and read back as the action-plan reports' callers do.</summary>
Public Class DsAPFullTests

    Private Shared Function AddAnswer(ByVal data As dsAPFull, ByVal id As Integer, ByVal deficiency As dsAPFull.DeficiencyValueListRow, ByVal point As String) As dsAPFull.AnswerDeficienciesRow
        ' The deficiency row is the parent of the answer. The id is used both as the key and in 40
        ' + id, and point becomes the inspection point name.
        Return data.AnswerDeficiencies.AddAnswerDeficienciesRow(id, "No", 2, "", True, "Broken rail", deficiency, "Loose", 3, "", True, #1/2/2026#, "lea", #1/3/2026#, "lea", 7, 40 + id, point)
    End Function

    Private Shared Function AddLine(ByVal data As dsAPFull, ByVal id As Integer, ByVal measure As dsAPFull.AnswerMeasuresRow, ByVal cost As Integer) As dsAPFull.APLinesRow
        ' The measure row is the parent of the line, id becomes APLineID, and cost becomes
        ' APLineCost. All other values are fixed.
        Return data.APLines.AddAPLinesRow(measure, id, "Weld", False, "Works", #2/1/2026#, "2026-03-01", "Bo", "Lea", #2/2/2026#, "", "", True, cost, 0, "", "Site", 2, "Fix rail", "Stairs", "Broken rail", 1, "Loose", 2, 1, 0, #2/3/2026#, "lea")
    End Function

    ''' <summary>Deficiency 1 with answer 1 (measures 10 and 11; measure 10 has lines 100 and 101); deficiency 2 has no answer.</summary>
    Private Shared Function Sample() As dsAPFull
        Dim data As New dsAPFull()
        Dim serious As dsAPFull.DeficiencyValueListRow = data.DeficiencyValueList.AddDeficiencyValueListRow(1, "Serious")
        data.DeficiencyValueList.AddDeficiencyValueListRow(2, "Minor")
        Dim answer As dsAPFull.AnswerDeficienciesRow = AddAnswer(data, 1, serious, "Stairs")
        ' Measure 10 is created with answer as its parent, which puts it under deficiency 1.
        Dim fix As dsAPFull.AnswerMeasuresRow = data.AnswerMeasures.AddAnswerMeasuresRow(10, "Fix rail", 2, True, #1/4/2026#, "lea", answer)
        data.AnswerMeasures.AddAnswerMeasuresRow(11, "Sign", 1, False, #1/5/2026#, "lea", answer)
        ' Two lines with costs 500 and 250 go under measure 10; measure 11 gets no lines.
        AddLine(data, 100, fix, 500)
        AddLine(data, 101, fix, 250)
        Return data
    End Function

    <Fact>
    Public Sub AddRowsFillTheColumnsAndFindByLooksThemUpByKey()
        Dim data As dsAPFull = Sample()

        Assert.Equal("Minor", data.DeficiencyValueList.FindByDeficiencyIndex(2).DeficiencyText)
        Dim answer As dsAPFull.AnswerDeficienciesRow = data.AnswerDeficiencies.FindByAnalysisAnswerID(1)
        ' The index 1 was not passed directly. It is copied from the key of the parent row
        ' Serious.
        Assert.Equal(1, answer.AnalysisAnswerDeficiencyIndex)
        Assert.Equal("Stairs", answer.InspectionPointName)
        Dim sign As dsAPFull.AnswerMeasuresRow = data.AnswerMeasures.FindByAAMeasureID(11)
        Assert.Equal("Sign", sign.AAMeasureDescription)
        ' The answer ID 1 comes from the parent answer row, as does AAMeasureID 10 on the line
        ' below.
        Assert.Equal(1, sign.AAMeasureAnalysisAnswerID)
        Dim line As dsAPFull.APLinesRow = data.APLines.FindByAPLineID(101)
        Assert.Equal(10, line.AAMeasureID)
        Assert.Equal(250, line.APLineCost)
        Assert.Equal(#2/3/2026#, line.APLineModifiedDateTime)
        ' A key that is not present gives Nothing rather than an exception.
        Assert.Null(data.APLines.FindByAPLineID(999))
        ' Key 11 already exists, so the add throws ConstraintException even though no parent row
        ' is given.
        Assert.Throws(Of ConstraintException)(Sub() data.AnswerMeasures.AddAnswerMeasuresRow(11, "Again", 1, False, #1/5/2026#, "lea", Nothing))
    End Sub

    <Fact>
    Public Sub RelationsLeadFromDeficiencyToLinesAndBack()
        Dim data As dsAPFull = Sample()
        Dim serious As dsAPFull.DeficiencyValueListRow = data.DeficiencyValueList.FindByDeficiencyIndex(1)

        Dim answer As dsAPFull.AnswerDeficienciesRow = serious.GetAnswerDeficienciesRows().Single()
        Assert.Empty(data.DeficiencyValueList.FindByDeficiencyIndex(2).GetAnswerDeficienciesRows())
        ' The child rows are expected to come back in the order they were added.
        Assert.Equal({10, 11}, answer.GetAnswerMeasuresRows().Select(Function(m) m.AAMeasureID))
        Dim fix As dsAPFull.AnswerMeasuresRow = data.AnswerMeasures.FindByAAMeasureID(10)
        Assert.Equal({100, 101}, fix.GetAPLinesRows().Select(Function(l) l.APLineID))
        Assert.Empty(data.AnswerMeasures.FindByAAMeasureID(11).GetAPLinesRows())

        ' Navigating upward returns the same row instances that were added, not copies.
        Assert.Same(fix, data.APLines.FindByAPLineID(101).AnswerMeasuresRow)
        Assert.Same(answer, fix.AnswerDeficienciesRow)
        Assert.Same(serious, answer.DeficiencyValueListRow)

        ' The relations are named as the reports' data members spell them.
        Assert.Equal({"relDeficiencyIndexAnswer", "relDeficiencyMeasure", "relMeasureAPLines"}, data.Relations.Cast(Of DataRelation)().Select(Function(r) r.RelationName).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub RowsWithoutParentAreKeptAndHaveNoParent()
        Dim data As dsAPFull = Sample()
        ' With Nothing as the parent, the foreign-key column stays null instead of getting a
        ' default.
        Dim loose As dsAPFull.AnswerMeasuresRow = data.AnswerMeasures.AddAnswerMeasuresRow(12, "Check", 1, False, #1/6/2026#, "lea", Nothing)
        Dim unlisted As dsAPFull.AnswerDeficienciesRow = AddAnswer(data, 2, Nothing, "Roof")
        ' Index 9 matches no DeficiencyValueList row. The test expects this assignment to be
        ' accepted and the row to simply have no parent.
        unlisted.AnalysisAnswerDeficiencyIndex = 9

        Assert.True(loose.IsAAMeasureAnalysisAnswerIDNull())
        Assert.Null(loose.AnswerDeficienciesRow)
        Assert.Null(unlisted.DeficiencyValueListRow)
        Assert.Empty(unlisted.GetAnswerMeasuresRows())
        ' The orphan rows add nothing to Serious's children, which remain exactly one answer.
        Assert.Equal(1, data.DeficiencyValueList.FindByDeficiencyIndex(1).GetAnswerDeficienciesRows().Length)
    End Sub

    <Fact>
    Public Sub WriteXmlAndReadXmlKeepRowsAndRelations()
        Dim data As dsAPFull = Sample()
        data.APLines.FindByAPLineID(100).SetAPLineFollowUpNull()
        Dim copy As dsAPFull = DataSetsTests.RoundTrip(data)

        Assert.Equal(2, copy.DeficiencyValueList.Count)
        ' All four tables come back even though the data was written without a schema.
        Assert.Equal(4, copy.Tables.Count)
        Dim answer As dsAPFull.AnswerDeficienciesRow = copy.DeficiencyValueList.FindByDeficiencyIndex(1).GetAnswerDeficienciesRows().Single()
        Assert.Equal(#1/3/2026#, answer.AnalysisAnswerModifiedDateTime)
        Dim fix As dsAPFull.AnswerMeasuresRow = answer.GetAnswerMeasuresRows().First()
        Assert.Equal("Fix rail", fix.AAMeasureDescription)
        Dim lines As dsAPFull.APLinesRow() = fix.GetAPLinesRows()
        ' The line order and costs are kept through the XML.
        Assert.Equal({500, 250}, lines.Select(Function(l) l.APLineCost))
        Assert.True(lines(0).IsAPLineFollowUpNull())
        Assert.False(lines(1).IsAPLineFollowUpNull())
    End Sub

    <Fact>
    Public Sub CloneKeepsTablesAndRelationsButNoRows()
        Dim data As dsAPFull = Sample()
        ' Clone copies tables and relations but no rows. The cast is needed because Clone is typed
        ' as returning DataSet.
        Dim clone As dsAPFull = CType(data.Clone(), dsAPFull)

        Assert.Equal("dsAPFull", clone.DataSetName)
        ' The clone keeps the typed set's XML namespace as well as its name.
        Assert.Equal("http://tempuri.org/dsAPFull.xsd", clone.Namespace)
        Assert.Equal(0, clone.APLines.Count)
        Assert.Equal(3, clone.Relations.Count)

        Dim minor As dsAPFull.DeficiencyValueListRow = clone.DeficiencyValueList.AddDeficiencyValueListRow(2, "Minor")
        Dim answer As dsAPFull.AnswerDeficienciesRow = AddAnswer(clone, 5, minor, "Hall")
        Dim measure As dsAPFull.AnswerMeasuresRow = clone.AnswerMeasures.AddAnswerMeasuresRow(20, "Tape", 1, True, #1/7/2026#, "lea", answer)
        AddLine(clone, 200, measure, 10)
        ' The chain follows three relations inside the clone, so those relations are bound to the
        ' clone's own tables.
        Assert.Same(minor, clone.APLines.FindByAPLineID(200).AnswerMeasuresRow.AnswerDeficienciesRow.DeficiencyValueListRow)
        ' Rows added to the clone leave the original untouched, so it still has its two measures.
        Assert.Equal(2, data.AnswerMeasures.Count)
    End Sub
End Class
