''' <summary>
''' Drives the reference form: its record navigator, the quick-find reference combo and the map-unit
''' combo that opens a detail form. The test data holds three references in the order SMITJA,
''' JONEBB, BROWCC. The map-unit combo is refilled for whichever record is shown, so each move or
''' jump is checked on both the reference text and the unit labels.
''' </summary>
<Collection("Program")>
Public Class GeoInfoTests

    <Fact>
    Public Sub OpenShowsTheFirstReferenceItsCountAndItsMapUnits()
        Using main As Form = Start()
            Dim form As frmGeoInfo = OpenGeoInfo(main)
            Assert.Equal("SMITJA", form.Reference_ID_codeTextBox.Text)
            Assert.Equal("Smith, J.A.", form.First_authorTextBox.Text)
            ' The count covers all three references, not the units of the current one.
            Assert.Equal("of 3", form.BindingNavigatorCountItem.Text)
            ' Qal appears twice because two units of this reference share that label.
            Assert.Equal({"Qal", "Qal", "Tb"}, Texts(form.cboMapUnits))
        End Using
    End Sub

    <Fact>
    Public Sub NavigatorMovesListTheUnitsOfTheRecordShown()
        Using main As Form = Start()
            Dim form As frmGeoInfo = OpenGeoInfo(main)
            form.BindingNavigatorMoveNextItem.PerformClick()
            ' DoEvents lets the position-change handling that refills the unit combo run before
            ' the asserts read it.
            Application.DoEvents()
            Assert.Equal("JONEBB", form.Reference_ID_codeTextBox.Text)
            Assert.Equal({"Tc"}, Texts(form.cboMapUnits))
            form.BindingNavigatorMoveLastItem.PerformClick()
            Application.DoEvents()
            Assert.Equal("BROWCC", form.Reference_ID_codeTextBox.Text)
            Assert.Equal({"Ks"}, Texts(form.cboMapUnits))
            ' Previous from the last record lands on the middle one, so moves are relative to the
            ' current position.
            form.BindingNavigatorMovePreviousItem.PerformClick()
            Application.DoEvents()
            Assert.Equal("JONEBB", form.Reference_ID_codeTextBox.Text)
            Assert.Equal({"Tc"}, Texts(form.cboMapUnits))
            form.BindingNavigatorMoveFirstItem.PerformClick()
            Application.DoEvents()
            Assert.Equal("SMITJA", form.Reference_ID_codeTextBox.Text)
            Assert.Equal({"Qal", "Qal", "Tb"}, Texts(form.cboMapUnits))
        End Using
    End Sub

    <Fact>
    Public Sub MapUnitsAreTheReferencesOwnSortedByLabelThenName()
        Using main As Form = Start()
            Dim form As frmGeoInfo = OpenGeoInfo(main)
            ' Items are cast to the combo's own item type to read columns beyond the displayed
            ' label.
            Dim units As IEnumerable(Of MTGCComboBox.MTGCComboBoxItem) = form.cboMapUnits.Items.Cast(Of MTGCComboBox.MTGCComboBoxItem)()
            ' Within the shared label Qal, Alluvium sorts before Terrace gravel, and Tb follows
            ' both.
            Assert.Equal({"Alluvium", "Terrace gravel", "Basalt"}, units.Select(Function(unit) unit.Col2))
            Assert.Equal({"5", "2", "1"}, units.Select(Function(unit) unit.Col4))
            Assert.All(units, Sub(unit) Assert.Equal("SMITJA", unit.Col3))
        End Using
    End Sub

    <Fact>
    Public Sub QuickFindListsEveryReferenceAndJumpsToTheChosenOne()
        Using main As Form = Start()
            Dim form As frmGeoInfo = OpenGeoInfo(main)
            ' The quick-find combo lists every reference, whatever record is shown.
            Assert.Equal({"SMITJA", "JONEBB", "BROWCC"}, Texts(form.cboRefID))
            Choose(form.cboRefID, "BROWCC")
            Assert.Equal("BROWCC", form.Reference_ID_codeTextBox.Text)
            Assert.Equal("Gamma creek mapping", form.Publication_titleTextBox.Text)
            Assert.Equal({"Ks"}, Texts(form.cboMapUnits))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAMapUnitOpensItsDetail()
        Using main As Form = Start()
            Dim form As frmGeoInfo = OpenGeoInfo(main)
            Choose(form.cboMapUnits, "Qal")
            Dim detail As frmDataDisplay = Child(Of frmDataDisplay)(main)
            Assert.Equal("SMITJA", detail.txtRefID.Text)
            Assert.Equal("Qal", detail.txtMapUnitLbl.Text)
            Assert.Equal("Alluvium", detail.txtMapUnitName.Text)
            Assert.Same(main, detail.MdiParent)
            ' Closed first because Child uses Single and would throw with two detail forms open.
            detail.Close()
            ' The last record is BROWCC, whose only unit is Ks.
            form.BindingNavigatorMoveLastItem.PerformClick()
            Application.DoEvents()
            Choose(form.cboMapUnits, "Ks")
            Assert.Equal("Sandstone", Child(Of frmDataDisplay)(main).txtMapUnitName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CloseClosesTheForm()
        Using main As Form = Start()
            AssertClosedBy(Of frmGeoInfo)(main, OpenGeoInfo(main).cmdClose)
        End Using
    End Sub

End Class
