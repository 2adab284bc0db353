Option Strict On
Imports System.Data.OleDb

Partial Public Class frmSearchDB
    Inherits System.Windows.Forms.Form

    '==========================================================
    Private Sub lsvResults_DoubleClick(ByVal sender As Object, _
                                            ByVal e As System.EventArgs) _
                                                Handles lsvResults.DoubleClick
        'sets the doubleclicked row to public variables to be used
        'when opening frmDataDisplay
        'purpose:    opens frmDataDisplay
        '          parameters:
        '           sender - button or key press that initiated the event
        '           e      - any additional info passed to the routine

        Dim i As Integer
        'gets connection string
        Dim connstring As String = GetDorletorConnectionString()
        'instantiates connection
        Dim conn As New OleDbConnection(connstring)
        ' i is never assigned, so it stays 0 and every SelectedItems(i) below reads the first
        ' selected row. With no row selected that lookup throws, and the Catch shows the message.
        Dim CMDstring As String
        Dim MapunitPK As Long
        Dim oeData As OleDbDataAdapter
        Dim objMapUnitPK As OleDbDataAdapter
        Dim cmdData As OleDbCommand
        Dim cmdMapUnitPK As OleDbCommand
        Dim ds As DataSet
        Dim dsMapUnitPK As DataSet
        Dim objDataDisplay As frmDataDisplay
        Dim row As DataRow
        Dim rowMapUnitPK As DataRow

        ' Two lookups run here. The selected row's reference code, map unit label and map unit
        ' name find one MapUnitPK. That key then finds the first map subunit, whose fields go to a
        ' new frmDataDisplay along with the row's own values.
        Try

            'when double click, gets referenceid  to find the
            'primary key of the mapunit to use in next query
            CMDstring = "SELECT tblMapUnit.MapUnitPK " & _
                        "FROM tblMapUnit " & _
                        "WHERE (((tblMapUnit.ReferenceIDcode)=?) " & _
                            "AND ((tblMapUnit.MapUnitLabel)=?) " & _
                        "AND ((tblMapUnit.MapUnitName)=?))"

            'instatiates command
            cmdMapUnitPK = New OleDbCommand(CMDstring, conn)
            cmdMapUnitPK.CommandType = CommandType.Text
            ' OleDb binds "?" placeholders by position and ignores the parameter names, so these
            ' three calls must stay in the same order as the placeholders in the WHERE clause.
            cmdMapUnitPK.Parameters.AddWithValue("@ReferenceIDcode", _
                            Me.lsvResults.SelectedItems(i).Text)
            ' SubItems(5) is MapUnitLabel and SubItems(8) is MapUnitName only because the search
            ' handlers add sub-items in that order. Reordering the list columns there breaks this
            ' lookup.
            cmdMapUnitPK.Parameters.AddWithValue("@MapUnitLabel", _
                            Me.lsvResults.SelectedItems(i).SubItems(5).Text)
            cmdMapUnitPK.Parameters.AddWithValue("@MapUnitName", _
                            Me.lsvResults.SelectedItems(i).SubItems(8).Text)
            'gets data
            objMapUnitPK = New OleDbDataAdapter(cmdMapUnitPK)
            dsMapUnitPK = New DataSet()
            ' Fill opens the connection itself when it is closed and closes it again afterwards,
            ' which is why conn is never opened here.
            objMapUnitPK.Fill(dsMapUnitPK, "MapUnitPK")

            ' Only the first matching row is used. If none match, MapunitPK keeps its default 0
            ' and the subunit query below runs with MapUnitFK=0.
            For Each rowMapUnitPK In _
                dsMapUnitPK.Tables("MapUnitPK").Rows

                MapunitPK = CLng(rowMapUnitPK("MapUnitPK"))
                Exit For
            Next   'rowMapUnitPK

            'apply  cmd string to cmd variable
            cmdData = New OleDbCommand("SELECT " & _
                                       "tblMapSubUnit.MapSubunitName, " & _
                                       "tblMapSubUnit.MapSubunitModifier, " & _
                                       "tblMapSubUnit.MapSubUnitPK " & _
                                       "FROM tblMapSubUnit WHERE " & _
                                       "tblMapSubUnit.MapUnitFK=" & _
                                        MapunitPK, conn)
            ' MapunitPK is a Long and is appended as text, e.g. 1234 gives "...WHERE
            ' tblMapSubUnit.MapUnitFK=1234".
            cmdData.CommandType = CommandType.Text
            'apply the oledbdatadapter for storing data
            oeData = New OleDbDataAdapter(cmdData)
            'store data in dataset
            ds = New DataSet()
            ' Like the first query, this Fill opens and closes conn on its own.
            oeData.Fill(ds, "MapSubUnit")
            'instatiate a Frmdatadisplay
            objDataDisplay = New frmDataDisplay()
            'make the mdi parent the active mdiparent
            'this was frmMain
            objDataDisplay.MdiParent = Me.ParentForm


            objDataDisplay.MapUnitFK = MapunitPK
            ' Only the first subunit row is copied. With no subunits, these three properties are
            ' not assigned at all.
            For Each row In ds.Tables("MapSubUnit").Rows
                ' ToString turns a null MapSubunitModifier or MapSubunitName into an empty string.
                objDataDisplay.MapSubUnitModifier = _
                            row("MapSubunitModifier").ToString
                objDataDisplay.MapSubUnitName = _
                            row("MapSubunitName").ToString
                objDataDisplay.MapSubUnitPK = _
                            CLng(row("MapSubUnitPK"))
                Exit For
            Next   'Row

            'need to get the MapSubUnit fields
            objDataDisplay.ReferenceIDcode = _
                            Me.lsvResults.SelectedItems(i).Text
            ' The reference code, label and name come from the list row, not from the queries, so
            ' they are set even when no subunit was found.
            objDataDisplay.MapUnitLabel = _
                            Me.lsvResults.SelectedItems(i).SubItems(5).Text
            objDataDisplay.MapUnitName = _
                            Me.lsvResults.SelectedItems(i).SubItems(8).Text

            ' MdiParent is already set, so the form opens inside the same MDI parent as this
            ' search form. It is maximized only once shown.
            objDataDisplay.Show()
            objDataDisplay.WindowState = FormWindowState.Maximized
            'destroys objects
            ds.Dispose()
            ' Fill has already closed the connection, so Close has nothing left to close here, and
            ' Dispose releases it.
            conn.Close()
            conn.Dispose()

        Catch exp As Exception
            Me.Cursor = Cursors.Default
            ' Any failure ends here with only the message shown. That includes an empty selection;
            ' an unmatched map unit does not fail, it opens the detail with MapUnitFK 0.
            MsgBox(exp.Message)

        End Try

    End Sub

    '==========================================================
    Private Sub cmdClear2_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles cmdClear2.Click
        'button clicked to clear out the searchform
        'purpose:    clear out searchform
        '           parameters:
        '           sender - button or key press that initiated the event
        '           e      - any additional info passed to the routine

        ClearForm()
        'clear listview
        lsvResults.Items.Clear()
        ' The order is: clear the fields, clear the results, return to the first tab, focus
        ' cboSeekRefID, then reset the count. "0 records" is the same text a search shows when
        ' nothing matches.
        TabControl1.SelectedTab = TabPage1
        'sets focus to welcome
        cboSeekRefID.Select()
        'resets the number of records
        lblRecCount.Text = "0 records"

    End Sub

    '==========================================================
    Private Sub cmdSearch2_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles cmdSearch2.Click
        'click the search button to fill the listview
        'purpose:    populate listview with matching records
        '           parameters:
        '           sender - button or key press that initiated the event
        '           e      - any additional info passed to the routine

        Dim cmdstring As String
        Dim rectotal As Long
        ' This line sits outside the Try, so a failure in GetDorletorConnectionString is not
        ' caught by this handler, and it happens before the cursor changes.
        Dim strconn As String = GetDorletorConnectionString()
        Dim conn As New OleDbConnection(strconn)

        Try
            'turns on the hourglass
            Me.Cursor = Cursors.WaitCursor
            'clears out the listview
            Me.lsvResults.Items.Clear()
            'calls buildsearchsql to build the stmt execute command
            cmdstring = BuildSearchSQL()

            ' The SQL is built before the connection opens, so an exception from BuildSearchSQL
            ' leaves nothing open.
            Dim cmd As OleDbCommand
            'opens the connection
            Dim reader As OleDbDataReader
            Dim TestViewItem As ListViewItem
            conn.Open()
            'sets cmd equal to command info
            cmd = New OleDbCommand(cmdstring, conn)
            cmd.CommandType = CommandType.Text
            'executes the cmd fullsql stmt & loads the listview, builds select query
            reader = cmd.ExecuteReader

            ' Each row becomes one list item. Its text is the reference code (index 0), followed
            ' by sub-items 1 to 8 in this order. The double-click handler reads MapUnitLabel at 5
            ' and MapUnitName at 8, so this order is fixed.
            While reader.Read()
                'waits to execute the following function until a record is read
                TestViewItem = New ListViewItem(reader.Item _
                    ("Reference ID code").ToString)
                ' The column names, spaces included, must match the names produced by
                ' BuildSearchSQL, or reader.Item throws and the Catch shows the message. ToString
                ' turns a DBNull field into an empty string, so null columns appear as blank
                ' cells.
                TestViewItem.SubItems.Add(reader.Item _
                    ("First author").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("Publication title").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("Hectant").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("Publication date").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("MapUnitLabel").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("MapSubunitName").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("MapSubunitModifier").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("MapUnitName").ToString)
                Me.lsvResults.Items.Add(TestViewItem)
                ' rectotal counts the rows added, e.g. 12 rows read give "12 records". With no
                ' rows the loop never runs and the label reads "0 records".
                rectotal += 1

            End While
            'SETS SELECTEDTAB TO TABPAGE ONE
            TabControl1.SelectedTab = TabPage1
            lblRecCount.Text = CStr(rectotal) & " records"
            cboSeekRefID.Select()
            'turns off the hourglass
            Me.Cursor = Cursors.Default

        Catch exp As Exception
            ' Without this reset, an exception after the wait cursor was set would leave the
            ' hourglass on. The list keeps whatever rows were added before the failure.
            Me.Cursor = Cursors.Default
            MsgBox(exp.Message)
        Finally
            'closes connection
            conn.Close()
            conn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Same steps, columns and sub-item order as cmdSearch2_Click. Any change to the list columns
    ''' or their order must be made in both handlers and kept in step with the double-click lookup.
    ''' </summary>
    Private Sub cmdSearch3_Click(ByVal sender As Object, _
                   ByVal e As System.EventArgs) Handles cmdSearch3.Click
        'click the search button to fill the listview
        'purpose:  populate listview with matching records
        '           parameters:
        '           sender - button or key press that initiated the event
        '           e      - any additional info passed to the routine

        Dim cmdstring As String
        Dim rectotal As Long
        ' As in cmdSearch2_Click, this runs outside the Try and before the wait cursor is set.
        Dim strconn As String = GetDorletorConnectionString()
        'gets the connection string
        Dim conn As New OleDbConnection(strconn)

        Try
            'turns on the hourglass
            Me.Cursor = Cursors.WaitCursor
            'clears out the listview
            Me.lsvResults.Items.Clear()
            'calls buildsearchsql to build the stmt execute command
            cmdstring = BuildSearchSQL()

            Dim cmd As OleDbCommand
            'opens the connection
            Dim reader As OleDbDataReader
            Dim TestViewItem As ListViewItem
            conn.Open()
            'sets cmd equal to command info
            cmd = New OleDbCommand(cmdstring, conn)
            cmd.CommandType = CommandType.Text
            'executes the cmd fullsql stmt & loads the listview
            reader = cmd.ExecuteReader

            ' Sub-item order must match cmdSearch2_Click, because indexes 5 and 8 are read back on
            ' double-click.
            While reader.Read()
                'waits to execute the following function until a record is read
                TestViewItem = New ListViewItem(reader.Item _
                    ("Reference ID code").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("First author").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("Publication title").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("Hectant").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("Publication date").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("MapUnitLabel").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("MapSubunitName").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("MapSubunitModifier").ToString)
                TestViewItem.SubItems.Add(reader.Item _
                    ("MapUnitName").ToString)

                Me.lsvResults.Items.Add(TestViewItem)
                rectotal += 1

            End While

            TabControl1.SelectedTab = TabPage1
            lblRecCount.Text = CStr(rectotal) & " records"
            cboSeekRefID.Select()
            Me.Cursor = Cursors.Default
        Catch exp As Exception
            ' Restores the cursor after a failure at any point after the wait cursor was set. Rows
            ' already added stay in the list.
            Me.Cursor = Cursors.Default
            MsgBox(exp.Message)
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    '==========================================================
    Private Sub cmdClear3_Click(ByVal sender As System.Object, _
                   ByVal e As System.EventArgs) Handles cmdClear3.Click
        'clear the fieldvalues entered by user
        'purpose:  clear out search parameters on form & results in listview
        '           parameters:
        '           sender - button or key press that initiated the event
        '           e      - any additional info passed to the routine

        ClearForm()
        lsvResults.Items.Clear()
        ' Same reset as cmdClear2_Click, except the record count is set before focus moves to
        ' cboSeekRefID.
        TabControl1.SelectedTab = TabPage1
        lblRecCount.Text = "0 records"
        cboSeekRefID.Select()

    End Sub
    '===============================================
    Private Sub LoadToolTips()
        'loads the tool tips for the search fields

        ToolTip1.ShowAlways = True
        ' ShowAlways shows the tips even while the form is not the active window. InitialDelay is
        ' in milliseconds, so a tip appears 10 ms after the pointer rests on a field.
        ToolTip1.InitialDelay = 10

        ' Each SetToolTip call replaces any text already set for that control, so a control set
        ' twice keeps the later text.
        ToolTip1.SetToolTip(cboSeekRefID, "Unique code for the reference" & _
        " publication, expressed as the  first 4 letters of the Last name" & _
        " and the first and middle Initials of the first author of the " & _
        "reference publication.")
        ToolTip1.SetToolTip(Hectant, "Area of state that the compilation work" & _
        " was divided into")
        ToolTip1.SetToolTip(Firstauthor, "The last name and the first and middle" & _
        " initials of the first author of the reference publication.")
        ToolTip1.SetToolTip(PublicationdateFrom, "Year(XXXX)of the publication--if not" & _
        " published, used Unpub.")
        ToolTip1.SetToolTip(PublicationdateTo, "Year(XXXX)of the publication--if not" & _
        " published, used Unpub.")
        ToolTip1.SetToolTip(Publicationtitle, "Title and subtitle of the reference" & _
        " publication, separated by a colon.")
        ToolTip1.SetToolTip(Firsteditor, "Last name and initials of the first editor of" & _
        " the larger publication.")
        ToolTip1.SetToolTip(Publicationplace, "City location of the originator" & _
        " (also country if outside of the US).")
        ToolTip1.SetToolTip(Seriesname, "Title of the publication series or the" & _
        " journal name.")
        ToolTip1.SetToolTip(Originator, "Name of the organization or person that" & _
        " developed or published the information.")
        ToolTip1.SetToolTip(Geospatialformat, "Type of reference (map, database, etc.).")
        ToolTip1.SetToolTip(MinimumStratAge, "The minimum (youngest) geological " & _
        " era or epoch age of the map unit.")
        ToolTip1.SetToolTip(MinimumStratAge, "The minimum (youngest) geological " & _
                " era or epoch age of the map unit.")
        ToolTip1.SetToolTip(MaximumStratAge, "The maximum (oldest) geological era" & _
        " or epoch age of the map unit, single ages also go in this field.")
        ToolTip1.SetToolTip(QueriedMinStrat, "If the minimum (youngest) geological" & _
        " era or epoch age of a map unit is queried, it goes in this field.")
        ToolTip1.SetToolTip(QueriedMaxStrat, "If the maximum (oldest) geological" & _
        " era or epoch age of a map unit is queried, it goes in this field.")
        ToolTip1.SetToolTip(StratAgeRelation, "If the map unit has two or more" & _
        " geologic ages, the relationship between the ages (and, to, etc).")
        ToolTip1.SetToolTip(AgeCertainty, "The certainty of the age date, based on" & _
        " the amount of correlation to a radiometric or paleontological date and" & _
        " as defined in the Age certainty document.")
        ToolTip1.SetToolTip(RadioAgePrefix, "Pick list for a general prefix of a" & _
        " radiometric age, includes approximately (greater than, less than, etc.).")
        ToolTip1.SetToolTip(RadiometricAgeType, "The methodology/methodologies" & _
        " used to date the map unit sample/s.")
        ToolTip1.SetToolTip(RemMagnetPolarity, "The magnetic polarity of a volcanic" & _
        " rock, expressed in normal or reversed.")
        ToolTip1.SetToolTip(GeneticOrigin, "A term to express the Earth geological" & _
        " process that created the rocks described in the map unit.")
        ToolTip1.SetToolTip(Paleogeomorphology, "A term to express the three-dimensional" & _
        " form of the rocks described in the map unit, when they were formed by an Earth" & _
        " geological process.")
        ToolTip1.SetToolTip(Geochemistry, "Yes/No choice for whether the map unit explanation" & _
        " contains any information about the geochemical elements analyzed in the rocks" & _
        " of the map unit.")
        ToolTip1.SetToolTip(Petrography, "Yes/No choice for whether the map unit explanation" & _
        " contains any information about the optical petrographic description of the" & _
        " map unit's  thin section.")
        ToolTip1.SetToolTip(Paleontology, "Yes/No choice for whether the map unit explanation" & _
        " contains any information about the fossils found in the rocks of the map unit.")
        ToolTip1.SetToolTip(MinimumThickness, "The minimum vertical thickness of the entire" & _
        " map unit, typed in and expressed in the units of the original reference map" & _
        " author (without punctuation).")
        ToolTip1.SetToolTip(MaximumThickness, "The maximum vertical thickness of the entire" & _
        " map unit, typed in and expressed in the units of the original reference map" & _
        " author (without punctuation).")
        ToolTip1.SetToolTip(TypicalThickness, "The typical vertical thickness of the entire" & _
        " map unit (if it is located in several areas), typed in and expressed in the units of" & _
        " the original reference map author (without punctuation).")
        ToolTip1.SetToolTip(Terrane, "The exotic or accreted terrane that the map unit is assigned" & _
        " by the author.")
        ToolTip1.SetToolTip(Group, "The group stratigraphic level of the map unit, assigned by" & _
        " the original author.")
        ToolTip1.SetToolTip(Formation, "The formation stratigraphic level of the map unit," & _
        " assigned by the original author.")
        ToolTip1.SetToolTip(Member, "The member or unit stratigraphic level of the map unit," & _
        " assigned by the original author.")
        ToolTip1.SetToolTip(FreshColorKeyword, "The fresh/unweathered color keyword of the" & _
        " subunit rock from the author's original text.")
        ToolTip1.SetToolTip(FreshColorModifier, "The modifier words, if any, that describe" & _
        " the fresh/unweathered color of the rock, typed in using the descriptive words from" & _
        " the author's original text.")
        ToolTip1.SetToolTip(WeatheredColorKey, "The weathered surficial color keyword" & _
        " of the subunit rock from the author's original text.")
        ToolTip1.SetToolTip(WeatheredColorModifier, "The modifier words, if any, that describe" & _
        " the weathered surficial color of the rock, typed in using the descriptive words" & _
        " from the author's original text.")
        ToolTip1.SetToolTip(Layering, "Keyword describing the layers or stata that" & _
        " are characteristic of the map subunit.")
        ToolTip1.SetToolTip(LayeringModifier, "Modifier words for the keyword of the Layering field," & _
        " typed in using the words of the original author's map unit description.")
        ToolTip1.SetToolTip(OutcropType, "Keyword modifier, like flow or outcrop, for" & _
        " the OutcropSizeandShape field keyword.")
        ToolTip1.SetToolTip(OutcropSizeandShape, "Keyword describing the overall outcrop" & _
        " size or shape, like type or distribution, that is characteristic of the map subunit.")
        ToolTip1.SetToolTip(OutcropModifier, "Modifier words for the keywords of the OutcropType" & _
        " and OutcropSizeandShape fields, typed in using the words of the original author's" & _
        " map unit description.")
        ToolTip1.SetToolTip(DeformationBreakage, "Keyword describing the subunit's characteristics that" & _
        " result from pressure in the Earth's crust after the rocks are formed, like breakage" & _
        " and deformation.")
        ToolTip1.SetToolTip(DeformationModifier, "Modifier words for the keyword of the DeformationBreakage field," & _
        " typed in using the words of the original author's map unit description.")
        ToolTip1.SetToolTip(GeneralStructureTerms, "Keyword describing other general deformation" & _
        " or larger structural characterics, like imbrication or sedimentary structures.")
        ToolTip1.SetToolTip(GeneralStructureModifier, "Modifier words for the keyword of the GeneralStructureTerms" & _
        " field, typed in using the words of the original author's map unit description.")
        ToolTip1.SetToolTip(PostDepositionProcessAmount, "Keyword describing the type of post-depositional" & _
        " geologic process, like alteration or induration, which occured after the subunit" & _
        " rocks were originally formed.")
        ToolTip1.SetToolTip(PostDepositionProcessModifier, "Modifier words for the process keyword of" & _
        " the PostDepositionProcessAmount field, typed in using the words of the original" & _
        " author's map unit description.")
        ToolTip1.SetToolTip(CrystalGrainsSizeShape, "Keyword describing the size or shape" & _
        " of the map subunit's individual crystals or clasts.")
        ToolTip1.SetToolTip(CrystalGrainsSizeShapeModifier, "Modifier words for the keyword of the" & _
        " CrystalGrainsSizeShape field, typed in using the words of the original author's" & _
        " map unit description.")
        ToolTip1.SetToolTip(VoidsSizeandShape, "Keyword describing the size or shape" & _
        " of the map subunit's voids or holes.")
        ToolTip1.SetToolTip(VoidsSizeandShapeModifier, "Modifier words for the keyword of the" & _
        " VoidsSizeandShape field, typed in using the words of the original author's map" & _
        " unit description.")
        ToolTip1.SetToolTip(GeneralTextureTerms, "Keyword describing other hand sample" & _
        " characterics, like hardness or reworking.")
        ToolTip1.SetToolTip(GeneralTextureTermsModifier, "Modifier words for the keyword of" & _
        " the GeneralTextureTerms field, typed in using the words of the original author's" & _
        " map unit description.")
        ToolTip1.SetToolTip(PiecesCrystalsClasts, "Keyword describing the minerals or rocktypes" & _
        " of the map subunit's individual crystals or clasts.")
        ToolTip1.SetToolTip(PiecesCrystalsClastsModifier, "Modifier words for the keyword of" & _
        " the PiecesCrystalsClasts field, typed in using the words of the original author's" & _
        " map unit description.")
        ToolTip1.SetToolTip(OpenSpaceFillingComposition, "Keyword describing the minerals that" & _
        " have filled the map subunit's individual voids or open spaces after the subunit" & _
        " rock was originally formed.")
        ToolTip1.SetToolTip(BackgroundFillingCompModifier, "Modifier words for the keyword of the" & _
        " OpenSpaceFillingComposition field, typed in using the words of the original" & _
        " author's map unit description.")
        ToolTip1.SetToolTip(PostDepositionProcessComposition, "Keyword describing the minerals formed" & _
        " during a post-depositional geologic process, like alteration or metamorphism," & _
        " which occured after the subunit rocks were originally formed.")
        ToolTip1.SetToolTip(AlterationModifier, "Modifier words for the keyword of the" & _
        " PostDepositionProcessComposition field, typed in using the words of the original" & _
        " author's map unit description.")
        ToolTip1.SetToolTip(GeneralCompositionTerms, "Keyword describing other general" & _
        " mineralogic or lithologic characterics, like mineralization or matrix.")
        ToolTip1.SetToolTip(GeneralCompModifier, "Modifier words for the keyword of the" & _
        " GeneralCompositionTerms field, typed in using the words of the original author's" & _
        " map unit description.")
    End Sub

End Class
