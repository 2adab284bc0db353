''' <summary>
''' Checks the map-unit detail form against rows of the shared test database. The form is reached
''' either by choosing a unit on the reference form or by double-clicking a search result. Each test
''' starts its own MDI parent, opens one detail form and reads ListView columns and combo texts. The
''' subunit describer lists fill only after a subunit is chosen in the detail's own combo.
''' </summary>
<Collection("Program")>
Public Class DataDisplayTests

    ''' <summary>
    ''' The first reference lists Qal twice, and FindStringExact in Choose takes the first match.
    ''' That is index 0, Alluvium, and choosing a unit opens the detail form that Child then finds.
    ''' </summary>
    Private Shared Function OpenAlluvium(ByVal main As Form) As frmDataDisplay
        Dim form As frmGeoInfo = OpenGeoInfo(main)
        Choose(form.cboMapUnits, "Qal")
        Return Child(Of frmDataDisplay)(main)
    End Function

    <Fact>
    Public Sub OpenListsTheUnitsRowsAndSubunits()
        Using main As Form = Start()
            Dim detail As frmDataDisplay = OpenAlluvium(main)
            Assert.Equal({"Holocene"}, Column(detail.lsvStratAge, 2))
            Assert.Equal({"10"}, Column(detail.lsvThickness, 2))
            Assert.Equal({"fluvial"}, Column(detail.lsvEnviron, 2))
            Assert.Equal({"True"}, Column(detail.lsvEnviron, 4))
            Assert.Empty(detail.lsvStratigraphic.Items)
            Assert.Equal({"gravel", "sand"}, Column(detail.lsvMapSubUnits, 2))
            Assert.Equal({"gravel", "sand"}, Texts(detail.cboSubUnit))
        End Using
    End Sub

    <Fact>
    Public Sub AUnitWithoutSubunitsStillListsItsOwnRows()
        Using main As Form = Start()
            Dim form As frmGeoInfo = OpenGeoInfo(main)
            ' Index 1 is the second Qal entry, Terrace gravel; Choose can't reach it because it
            ' would stop at the first Qal.
            form.cboMapUnits.SelectedIndex = 1
            Dim fromUnits As frmDataDisplay = Child(Of frmDataDisplay)(main)
            Assert.Equal("Terrace gravel", fromUnits.txtMapUnitName.Text)
            Assert.Equal({"Pleistocene"}, Column(fromUnits.lsvStratAge, 2))
            Assert.Empty(fromUnits.cboSubUnit.Items)
            ' Child uses Single, so a second open detail form would make the next lookup throw.
            fromUnits.Close()
            ' Row 2 of the smith results is the Qal row with an empty subunit column, which is the
            ' same unit as above.
            Dim fromResults As frmDataDisplay = OpenResult(main, "smith", 2)
            Assert.Equal("Terrace gravel", fromResults.txtMapUnitName.Text)
            Assert.Equal({"Pleistocene"}, Column(fromResults.lsvStratAge, 2))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingASubunitListsItsOwnDescribers()
        Using main As Form = Start()
            Dim detail As frmDataDisplay = OpenAlluvium(main)
            Choose(detail.cboSubUnit, "gravel")
            Assert.Equal("coarse", detail.txtSubUnitModifier.Text)
            Assert.Equal({"gray"}, Column(detail.lsvColors, 2))
            Assert.Equal({"quartz"}, Column(detail.lsvSULithology, 2))
            Assert.Equal({"induration"}, Column(detail.lsvHSText, 2))
            Assert.Equal({"bedded"}, Column(detail.lsvOutcrop, 2))
            ' Switching subunits replaces the lists rather than adding to them: the empty ones
            ' show that the gravel rows were cleared.
            Choose(detail.cboSubUnit, "sand")
            Assert.Equal("fine", detail.txtSubUnitModifier.Text)
            Assert.Equal({"tan"}, Column(detail.lsvColors, 2))
            Assert.Empty(detail.lsvSULithology.Items)
            Assert.Equal({"loose"}, Column(detail.lsvHSText, 8))
            Assert.Empty(detail.lsvOutcrop.Items)
        End Using
    End Sub

    <Fact>
    Public Sub TheSpacedStructureModifierIsListed()
        Using main As Form = Start()
            ' Row 0 of the jones results is the Tc unit, whose only subunit is flow.
            Dim detail As frmDataDisplay = OpenResult(main, "jones", 0)
            Choose(detail.cboSubUnit, "flow")
            Assert.Equal({"imbricate"}, Column(detail.lsvOutcrop, 9))
            Assert.Equal({"weak"}, Column(detail.lsvOutcrop, 10))
        End Using
    End Sub

    <Fact>
    Public Sub CloseClosesTheDetail()
        Using main As Form = Start()
            AssertClosedBy(Of frmDataDisplay)(main, OpenAlluvium(main).cmdClose)
        End Using
    End Sub

End Class
