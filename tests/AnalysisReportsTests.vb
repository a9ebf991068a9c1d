''' <summary>The reports on dsAnalysisAnswers, exported as a caller exports them.</summary>
Public Class AnalysisReportsTests

    <Fact>
    Public Sub AUAnalysisChaptersListsEachChapterWithOnlyItsOwnSections()
        ' The report's DataSource is cast to dsAnalysisAnswers, so the rows added below are the
        ' data the export prints. The cast throws InvalidCastException if the report is bound to
        ' another type.
        Dim report As New AUAnalysisChapters()
        Dim data As dsAnalysisAnswers = CType(report.DataSource, dsAnalysisAnswers)
        Dim category As dsAnalysisAnswers.CategoriesRow = data.Categories.AddCategoriesRow("C1", Nothing, "Fire safety")
        ' The last argument of each Add...Row call is the parent row, so every row here hangs
        ' under the row created just before it.
        Dim area As dsAnalysisAnswers.SubAreasRow = data.SubAreas.AddSubAreasRow(1, "Warehouse", category)
        Dim exits As dsAnalysisAnswers.ChaptersRow = data.Chapters.AddChaptersRow(1, "Exits", area)
        Dim storage As dsAnalysisAnswers.ChaptersRow = data.Chapters.AddChaptersRow(2, "Storage", area)
        data.Sections.AddSectionsRow(1, "Doors", exits)
        data.Sections.AddSectionsRow(2, "Shelves", storage)
        ' Signs is added after Shelves but belongs to Exits, so the order assertion below checks
        ' grouping by chapter, not the order the rows were added.
        data.Sections.AddSectionsRow(3, "Signs", exits)

        Dim page As String = Export(report)
        Assert.Equal("Fire safety", TextOf(page, "XrLabel1"))
        AssertInOrder(page, "Exits", "Doors", "Signs", "Storage", "Shelves")
        ' Splitting on ">Doors<" gives one more piece than there are occurrences, so the result 1
        ' means Doors is printed only under Exits and not again under Storage.
        Assert.Equal(1, page.Split({">Doors<"}, StringSplitOptions.None).Length - 1)
    End Sub

    <Fact>
    Public Sub AUDeficiencyInformationNestsDeficienciesHighestRiskFirstDownToAnswers()
        Dim report As New AUDeficiencyInformation()
        Dim data As dsAnalysisAnswers = CType(report.DataSource, dsAnalysisAnswers)
        ' The third argument is the risk value. The minor deficiency (2) is added before the
        ' severe one (5), so seeing Severe first on the page shows ordering by risk, not by
        ' insertion.
        Dim minor As dsAnalysisAnswers.DeficienciesRow = data.Deficiencies.AddDeficienciesRow("1", "Minor deficiency", 2)
        Dim severe As dsAnalysisAnswers.DeficienciesRow = data.Deficiencies.AddDeficienciesRow("2", "Severe deficiency", 5)
        Dim fire As dsAnalysisAnswers.CategoriesRow = data.Categories.AddCategoriesRow("C2", severe, "Fire")
        Dim storage As dsAnalysisAnswers.SubAreasRow = data.SubAreas.AddSubAreasRow(1, "Storage area", fire)
        Dim exits As dsAnalysisAnswers.ChaptersRow = data.Chapters.AddChaptersRow(1, "Exits", storage)
        Dim doors As dsAnalysisAnswers.SectionsRow = data.Sections.AddSectionsRow(1, "Doors", exits)
        Dim door As dsAnalysisAnswers.InspectionPointsRow = data.InspectionPoints.AddInspectionPointsRow("P1", "Door 3", doors)
        data.AnalysisAnswers.AddAnalysisAnswersRow("A1", "No", "0", "Door locked", "Severe deficiency", "Key missing", "2", "", "", door, "1")
        ' The Office branch stops at its sub-area with no chapters, yet the test expects its
        ' sub-area name after the whole Severe chain.
        data.SubAreas.AddSubAreasRow(2, "Office area", data.Categories.AddCategoriesRow("C1", minor, "Office"))

        Dim page As String = Export(report)
        AssertInOrder(page, "Severe deficiency", "Storage area", "Exits", "Doors", "Door 3", "Door locked", "Key missing", "Minor deficiency", "Office area")
    End Sub

End Class
