''' <summary>dsAnalysisAnswers filled, navigated and read back as a caller does.</summary>
Public Class DsAnalysisAnswersTests

    ''' <summary>Deficiency "2" → category CAT1 → sub-area 10 → chapter 100 → section 1000 → point IP1 → answer AA1; deficiency "1" has no category.</summary>
    Private Shared Function Build() As dsAnalysisAnswers
        Dim data As New dsAnalysisAnswers()
        ' Deficiency keys are strings. "2" is added first, so Deficiencies(0) below refers to this
        ' row.
        Dim blocked As dsAnalysisAnswers.DeficienciesRow = data.Deficiencies.AddDeficienciesRow("2", "Blocked exit", 9)
        data.Deficiencies.AddDeficienciesRow("1", "Loose cable", 3)
        ' The category takes its AnalysisAnswerDeficiencyIndex ("2") from the parent deficiency
        ' row.
        Dim fire As dsAnalysisAnswers.CategoriesRow = data.Categories.AddCategoriesRow("CAT1", blocked, "Fire")
        Dim exits As dsAnalysisAnswers.SubAreasRow = data.SubAreas.AddSubAreasRow(10, "Exits", fire)
        Dim routes As dsAnalysisAnswers.ChaptersRow = data.Chapters.AddChaptersRow(100, "Escape routes", exits)
        Dim doors As dsAnalysisAnswers.SectionsRow = data.Sections.AddSectionsRow(1000, "Doors", routes)
        Dim point As dsAnalysisAnswers.InspectionPointsRow = data.InspectionPoints.AddInspectionPointsRow("IP1", "Door opens outwards", doors)
        data.AnalysisAnswers.AddAnalysisAnswersRow("AA1", "No", "2", "Opens inwards", "Blocked exit", "Rehang", "2", "2026-01-02", "lea", point, "A1")
        Return data
    End Function

    <Fact>
    Public Sub AddRowsStoreTypedValuesAndFindByKey()
        Dim data As dsAnalysisAnswers = Build()

        Dim blocked As dsAnalysisAnswers.DeficienciesRow = data.Deficiencies(0)
        Assert.Equal({"2", "Blocked exit"}, {blocked.AnalysisAnswerDeficiencyIndex, blocked.AnalysisAnswerDeficiency})
        Assert.Equal(9, blocked.RiskValue)
        Dim fire As dsAnalysisAnswers.CategoriesRow = data.Categories(0)
        ' "2" was not passed to the category directly; it came from the parent deficiency's key.
        Assert.Equal({"CAT1", "2", "Fire"}, {fire.CategoryID, fire.AnalysisAnswerDeficiencyIndex, fire.CategoryName})

        Assert.Equal("CAT1", data.SubAreas.FindBySubAreaID(10).SubAreaCategoryID)
        Assert.Equal(10, data.Chapters.FindByChapterID(100).ChapterSubAreaID)
        Assert.Equal(100, data.Sections.FindBySectionID(1000).SectionChapterID)
        Assert.Equal(1000, data.InspectionPoints.FindByInspectionPointID("IP1").InspectionPointSectionID)
        Assert.Equal("IP1", data.AnalysisAnswers.FindByAnalysisAnswerID("AA1").InspectionPointID)
        ' A missing key gives Nothing, which the test checks with Assert.Null.
        Assert.Null(data.Chapters.FindByChapterID(101))

        ' A row added without its parent keeps the relation column empty.
        Dim orphan As dsAnalysisAnswers.SectionsRow = data.Sections.AddSectionsRow(1001, "Windows", Nothing)
        Assert.True(orphan.IsSectionChapterIDNull())
        Assert.Null(orphan.ChaptersRow)
        ' Reading a typed property whose column is null throws StrongTypingException, so callers
        ' check IsSectionChapterIDNull first.
        Assert.Throws(Of StrongTypingException)(Function() orphan.SectionChapterID)
    End Sub

    <Fact>
    Public Sub SixRelationsNavigateBothWays()
        Dim data As dsAnalysisAnswers = Build()
        Dim blocked As dsAnalysisAnswers.DeficienciesRow = data.Deficiencies(0)

        ' Single at each level also proves that exactly one child row exists.
        Dim fire As dsAnalysisAnswers.CategoriesRow = blocked.GetCategoriesRows().Single()
        Assert.Same(blocked, fire.DeficienciesRow)
        Dim exits As dsAnalysisAnswers.SubAreasRow = fire.GetSubAreasRows().Single()
        Assert.Same(fire, exits.CategoriesRow)
        Dim routes As dsAnalysisAnswers.ChaptersRow = exits.GetChaptersRows().Single()
        Assert.Same(exits, routes.SubAreasRow)
        Dim doors As dsAnalysisAnswers.SectionsRow = routes.GetSectionsRows().Single()
        Assert.Same(routes, doors.ChaptersRow)
        Dim point As dsAnalysisAnswers.InspectionPointsRow = doors.GetInspectionPointsRows().Single()
        Assert.Same(doors, point.SectionsRow)
        Dim answer As dsAnalysisAnswers.AnalysisAnswersRow = point.GetAnalysisAnswersRows().Single()
        Assert.Same(point, answer.InspectionPointsRow)

        ' Deficiency "1" was never given a category.
        Assert.Empty(data.Deficiencies(1).GetCategoriesRows())

        ' Setting a parent row moves the child under it.
        Dim lobby As dsAnalysisAnswers.ChaptersRow = data.Chapters.AddChaptersRow(200, "Lobby", exits)
        ' Assigning the parent row writes the new parent's key (200) into SectionChapterID, and
        ' that is what moves the section.
        doors.ChaptersRow = lobby
        Assert.Equal(200, doors.SectionChapterID)
        Assert.Empty(routes.GetSectionsRows())
        Assert.Same(doors, lobby.GetSectionsRows().Single())
    End Sub

    <Fact>
    Public Sub WriteXmlReadXmlKeepsRowsTypesAndRelations()
        Dim data As dsAnalysisAnswers = Build()
        ' The category name is set to null before the round trip so the test can check that the
        ' null survives.
        data.Categories(0).SetCategoryNameNull()

        Dim copy As dsAnalysisAnswers = DataSetsTests.RoundTrip(data)

        ' The order of the rows and their integer risk values are both kept.
        Assert.Equal({9, 3}, copy.Deficiencies.Select(Function(d) d.RiskValue))
        ' The column stays Integer because the typed copy's schema, not the XML text, decides the
        ' type.
        Assert.Equal(GetType(Integer), copy.Deficiencies.RiskValueColumn.DataType)
        Dim fire As dsAnalysisAnswers.CategoriesRow = copy.Deficiencies(0).GetCategoriesRows().Single()
        Assert.True(fire.IsCategoryNameNull())
        ' This walks all six relations downward, with Single checking one child at each level.
        Dim answer As dsAnalysisAnswers.AnalysisAnswersRow = fire.GetSubAreasRows().Single().GetChaptersRows().Single().GetSectionsRows().Single().GetInspectionPointsRows().Single().GetAnalysisAnswersRows().Single()
        Assert.Equal("Opens inwards", answer.AnalysisAnswerReplyComment)
        ' This climbs the same relations back up to the deficiency.
        Assert.Equal("Blocked exit", answer.InspectionPointsRow.SectionsRow.ChaptersRow.SubAreasRow.CategoriesRow.DeficienciesRow.AnalysisAnswerDeficiency)
    End Sub

End Class
