''' <summary>
''' Exercises the search form. Its three tabs each have their own search and clear buttons but fill
''' one shared result list and record-count label. Criteria entered on any tab are joined into one
''' query, so fields left set on one tab still filter a search started from another. Expected rows
''' come from the shared test database, and results carry the reference ID in column 0, the map-unit
''' label in column 5 and the subunit in column 6.
''' </summary>
<Collection("Program")>
Public Class SearchTests

    ''' <summary>
    ''' Selects the tab holding the button first, as a user would, then returns column 0 of every
    ''' result row. DirectCast throws if the button does not sit directly on a TabPage.
    ''' </summary>
    Private Shared Function Search(ByVal form As frmSearchDB, ByVal button As Button) As String()
        form.TabControl1.SelectedTab = DirectCast(button.Parent, TabPage)
        button.PerformClick()
        Return Column(form.lsvResults, 0)
    End Function

    <Fact>
    Public Sub OpenFillsEveryListFromTheSavedQueriesAndSetsTheTooltips()
        Using main As Form = Start()
            Dim form As frmSearchDB = OpenSearch(main)
            Assert.Equal({"SMITJA", "JONEBB", "BROWCC"}, Texts(form.cboSeekRefID))
            Assert.Equal({"NW", "SE"}, Texts(form.Hectant))
            Assert.Equal({"Holocene?", "Oligocene?"}, Texts(form.QueriedMinStrat))
            Assert.Equal(Texts(form.QueriedMinStrat), Texts(form.QueriedMaxStrat))
            Assert.Equal({"black", "brown", "buff", "gray", "red", "tan"}, Texts(form.FreshColorKeyword))
            Assert.Equal(Texts(form.FreshColorKeyword), Texts(form.WeatheredColorKey))
            Assert.Equal({"alteration", "clay", "induration"}, Texts(form.PostDepositionProcessAmount))
            Assert.Equal(Texts(form.PostDepositionProcessAmount), Texts(form.PostDepositionProcessComposition))
            ' Every other list must be filled yet unselected, so an untouched form adds no
            ' condition to a search.
            Dim lists As MTGCComboBox() = {form.Seriesname, form.Originator, form.Geospatialformat, form.MinimumStratAge,
                form.MaximumStratAge, form.StratAgeRelation, form.AgeCertainty, form.RadioAgePrefix, form.RadiometricAgeType,
                form.RemMagnetPolarity, form.GeneticOrigin, form.Paleogeomorphology, form.Layering, form.OutcropType,
                form.OutcropSizeandShape, form.DeformationBreakage, form.GeneralStructureTerms, form.CrystalGrainsSizeShape,
                form.VoidsSizeandShape, form.GeneralTextureTerms, form.PiecesCrystalsClasts, form.OpenSpaceFillingComposition,
                form.GeneralCompositionTerms}
            Assert.All(lists, Sub(list)
                                  Assert.NotEmpty(list.Items)
                                  Assert.Null(list.SelectedItem)
                              End Sub)
            Assert.Equal("Area of state that the compilation work was divided into", form.ToolTip1.GetToolTip(form.Hectant))
        End Using
    End Sub

    <Fact>
    Public Sub SearchOnEachTabListsTheMatchingRowsAndCountsThem()
        Using main As Form = Start()
            Dim form As frmSearchDB = OpenSearch(main)
            form.Firstauthor.Text = "smith"
            ' The first reference gives four rows: its Alluvium unit once per subunit, gravel and
            ' sand, then Terrace gravel and Basalt with no subunit.
            Assert.Equal({"SMITJA", "SMITJA", "SMITJA", "SMITJA"}, Search(form, form.cmdSearch))
            ' The label keeps the plural form for any count, as the 1 and 0 cases below show.
            Assert.Equal("4 records", form.lblRecCount.Text)
            Assert.Equal({"Qal", "Qal", "Qal", "Tb"}, Column(form.lsvResults, 5))
            Assert.Equal({"gravel", "sand", "", ""}, Column(form.lsvResults, 6))
            ' The author is cleared because criteria from the first tab would otherwise still
            ' restrict the second tab's search.
            form.Firstauthor.Text = ""
            Choose(form.FreshColorKeyword, "black")
            Assert.Equal({"JONEBB"}, Search(form, form.cmdSearch2))
            Assert.Equal({"Jones, B.B.", "Basalts of the Beta area", "SE", "2001", "Tc", "flow", "vesicular", "Columbia River Basalt"},
                         Enumerable.Range(1, 8).Select(Function(i) form.lsvResults.Items(0).SubItems(i).Text))
            Assert.Equal("1 records", form.lblRecCount.Text)
            ' Black stays chosen, so quartz is joined to it and no row satisfies both.
            Choose(form.PiecesCrystalsClasts, "quartz")
            Assert.Empty(Search(form, form.cmdSearch3))
            Assert.Equal("0 records", form.lblRecCount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearCriteriaOnEachTabEmptiesFieldsChoicesAndResults()
        Using main As Form = Start()
            Dim form As frmSearchDB = OpenSearch(main)
            ' Each pass sets fields on all three tabs but clears from a different tab. So every
            ' clear button must reset all tabs and the results, not just its own page.
            For Each clear As Button In {form.cmdClear, form.cmdClear2, form.cmdClear3}
                form.Firstauthor.Text = "smith"
                Choose(form.Originator, "State Survey")
                form.FreshColorModifier.Text = "light"
                Choose(form.FreshColorKeyword, "gray")
                Choose(form.PiecesCrystalsClasts, "quartz")
                ' Searching first fills the result list, so the clear visibly empties it.
                Assert.NotEmpty(Search(form, form.cmdSearch))
                form.TabControl1.SelectedTab = DirectCast(clear.Parent, TabPage)
                clear.PerformClick()
                Assert.Equal("", form.Firstauthor.Text)
                Assert.Equal("", form.FreshColorModifier.Text)
                Assert.Null(form.Originator.SelectedItem)
                Assert.Null(form.FreshColorKeyword.SelectedItem)
                Assert.Null(form.PiecesCrystalsClasts.SelectedItem)
                Assert.Empty(form.lsvResults.Items)
                Assert.Equal("0 records", form.lblRecCount.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickingAResultOpensItsMapUnit()
        Using main As Form = Start()
            Dim detail As frmDataDisplay = OpenResult(main, "jones", 0)
            Assert.Equal("JONEBB", detail.txtRefID.Text)
            Assert.Equal("Tc", detail.txtMapUnitLbl.Text)
            Assert.Equal("Columbia River Basalt", detail.txtMapUnitName.Text)
            Assert.Equal({"Miocene"}, Column(detail.lsvStratAge, 2))
            Assert.Equal({"flow"}, Texts(detail.cboSubUnit))
        End Using
        Using main As Form = Start()
            Assert.Equal("Sandstone", OpenResult(main, "brown", 0).txtMapUnitName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheSearch()
        Using main As Form = Start()
            AssertClosedBy(Of frmSearchDB)(main, OpenSearch(main).cmdClose)
        End Using
    End Sub

    <Fact>
    Public Sub ConditionsFromTheThreeTabsAreJoined()
        Using main As Form = Start()
            Dim form As frmSearchDB = OpenSearch(main)
            form.Firstauthor.Text = "smith"
            Choose(form.FreshColorKeyword, "tan")
            Choose(form.GeneralTextureTerms, "loose")
            Assert.Equal({"SMITJA"}, Search(form, form.cmdSearch3))
            ' Only the sand subunit is both tan and loose, so the row is found through the subunit
            ' joins.
            Assert.Equal("sand", form.lsvResults.Items(0).SubItems(6).Text)
        End Using
    End Sub

    <Fact>
    Public Sub RowsRepeatedByTheJoinsAreListedOnce()
        Using main As Form = Start()
            Dim form As frmSearchDB = OpenSearch(main)
            form.Firstauthor.Text = "JONES"
            ' A single JONEBB row shows that repeated rows are dropped, and the upper-case author
            ' still matches.
            Assert.Equal({"JONEBB"}, Search(form, form.cmdSearch))
        End Using
    End Sub

    <Fact>
    Public Sub TextIsMatchedWithoutRegardToCase()
        Using main As Form = Start()
            Dim form As frmSearchDB = OpenSearch(main)
            form.Hectant.Text = "nw"
            ' Lower-case nw matches the NW area of BROWCC and of all four SMITJA rows.
            Assert.Equal({"BROWCC", "SMITJA", "SMITJA", "SMITJA", "SMITJA"}, Search(form, form.cmdSearch))
        End Using
    End Sub

    <Fact>
    Public Sub DatesMatchARangeByNumberOrTheFromDateExactly()
        Using main As Form = Start()
            Dim form As frmSearchDB = OpenSearch(main)
            form.PublicationdateFrom.Text = "1995"
            form.PublicationdateTo.Text = "2005"
            ' Only JONEBB, published 2001, falls between 1995 and 2005.
            Assert.Equal({"JONEBB"}, Search(form, form.cmdSearch))
            form.PublicationdateFrom.Text = "0"
            form.PublicationdateTo.Text = "1000"
            ' With both ends compared as numbers, 0 to 1000 picks BROWCC alone.
            Assert.Equal({"BROWCC"}, Search(form, form.cmdSearch))
            form.PublicationdateTo.Text = ""
            ' With no To date, the From date must match exactly: 199 finds nothing, while the full
            ' 2001 finds JONEBB.
            form.PublicationdateFrom.Text = "199"
            Assert.Empty(Search(form, form.cmdSearch))
            form.PublicationdateFrom.Text = "2001"
            Assert.Equal({"JONEBB"}, Search(form, form.cmdSearch))
        End Using
    End Sub

    <Fact>
    Public Sub AChosenComboFiltersAndAnEmptyOneDoesNot()
        Using main As Form = Start()
            Dim form As frmSearchDB = OpenSearch(main)
            ' With nothing chosen every row comes back: four SMITJA rows, one JONEBB and one
            ' BROWCC.
            Assert.Equal(6, Search(form, form.cmdSearch).Length)
            Choose(form.Originator, "University")
            Assert.Equal({"JONEBB"}, Search(form, form.cmdSearch))
            ' University stays chosen, and its JONEBB unit is Miocene, so adding a Holocene
            ' minimum age leaves nothing.
            Choose(form.MinimumStratAge, "Holocene")
            Assert.Empty(Search(form, form.cmdSearch2))
        End Using
    End Sub

    <Fact>
    Public Sub ACheckedBoxAloneOrAfterAnotherConditionRequiresTrue()
        Using main As Form = Start()
            Dim form As frmSearchDB = OpenSearch(main)
            ' A box checked alone requires its field to be true, and only JONEBB qualifies.
            form.Petrography.Checked = True
            Assert.Equal({"JONEBB"}, Search(form, form.cmdSearch2))
            form.Petrography.Checked = False
            form.Geochemistry.Checked = True
            Assert.Equal({"JONEBB", "SMITJA", "SMITJA"}, Search(form, form.cmdSearch2))
            ' The checked box still requires true after the author condition, which narrows three
            ' rows to the two SMITJA ones.
            form.Firstauthor.Text = "smith"
            Assert.Equal({"SMITJA", "SMITJA"}, Search(form, form.cmdSearch2))
        End Using
    End Sub

End Class
