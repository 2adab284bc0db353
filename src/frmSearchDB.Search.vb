' Searches a reference database through OLE DB and shows the matching rows in a list view.
' cmdSearch_Click opens a connection and asks BuildSearchSQL for one Access-style SELECT built
' from every filled-in search control. It then turns each returned row into a list item. SqlText
' doubles single quotes in user values before they are placed inside SQL literals. ClearForm and
' cmdClear_Click reset the text boxes and combo boxes so that a later search adds no condition for
' them. Option Strict Off lets combo values be read late-bound through SelectedItem.Col1 and lets
' controls be assigned to typed variables without casts.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.OleDb

Partial Public Class frmSearchDB
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Runs the search: builds the SQL, reads every matching row into lsvResults, and reports the
    ''' row count in lblRecCount.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        ' The connection is created before the Try so the Finally block can refer to it; it is
        ' opened only after the list is cleared and the SQL is built.
        Dim cs As String = GetDorletorConnectionString()
        Dim cnnDO As New OleDbConnection(cs)

        ' The wait cursor is set outside the Try, and Finally does not restore it, so the success
        ' path and the Catch path each reset it themselves; any new exit path must do the same.
        Me.Cursor = Cursors.WaitCursor

        ' Starts at 0 as a Long and grows by one per row read, so it counts rows, not distinct
        ' references.
        Dim lngRecCount As Long
        Try
            ' Cleared before anything can fail, so a failed search leaves an empty list rather
            ' than the previous results.
            lsvResults.Items.Clear()
            ' If BuildSearchSQL hits an error, it shows its own message and returns Nothing; the
            ' command then has no text, ExecuteReader throws, and the Catch below shows a second
            ' message.
            Dim query As String = BuildSearchSQL()

            Dim command As OleDbCommand
            'Build and open the table
            cnnDO.Open()
            command = New OleDbCommand(query, cnnDO)
            command.CommandType = CommandType.Text
            ' The reader walks the result forward only; rows are added to the list as they are
            ' read.
            Dim dReader As OleDbDataReader = command.ExecuteReader
            Dim rsii As System.Windows.Forms.ListViewItem
            ' The names passed to Item must match the column names produced by the SELECT in
            ' BuildSearchSQL (bracketed names such as [Reference ID code] arrive without
            ' brackets); a name that is not in the result makes Item throw, and the Catch reports
            ' it.
            Do While dReader.Read


                ' The reference ID becomes the item text, that is, the first list view column, and
                ' the eight sub-items follow in order, so the list view's columns must be laid out
                ' in this same order. ToString turns the DBNull from an unmatched left join into
                ' an empty cell.
                rsii = New System.Windows.Forms.ListViewItem(dReader.Item("Reference ID code").ToString)
                rsii.SubItems.Add(dReader.Item("First author").ToString)
                rsii.SubItems.Add(dReader.Item("Publication title").ToString)
                rsii.SubItems.Add(dReader.Item("Hectant").ToString)
                rsii.SubItems.Add(dReader.Item("Publication date").ToString)
                rsii.SubItems.Add(dReader.Item("MapUnitLabel").ToString)
                rsii.SubItems.Add(dReader.Item("MapSubunitName").ToString)
                rsii.SubItems.Add(dReader.Item("MapSubunitModifier").ToString)
                rsii.SubItems.Add(dReader.Item("MapUnitName").ToString)
                lsvResults.Items.Add(rsii)

                ' One reference with several map units or subunits can appear on several rows, and
                ' each one is counted here.
                lngRecCount += 1
            Loop

            ' Focus returns to the reference ID combo, ready for the next search.
            cboSeekRefID.Focus()
            ' Produces, for example, "3 records" after three rows; the same wording is used by
            ' cmdClear_Click for "0 records".
            lblRecCount.Text = lngRecCount & " records"

            Me.Cursor = System.Windows.Forms.Cursors.Default
        Catch ex As Exception
            ' The cursor is restored before the message box, so the dialog is not shown under a
            ' wait cursor.
            Me.Cursor = System.Windows.Forms.Cursors.Default
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on failure alike; calling Close on a connection that never
            ' opened does nothing, and Dispose then releases it.
            cnnDO.Close()
            cnnDO.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Builds the full query text: a fixed SELECT and FROM, a WHERE clause ANDing one condition per
    ''' filled-in control, and a fixed ORDER BY. Returns Nothing after showing a message if anything
    ''' throws.
    ''' </summary>
    Private Function BuildSearchSQL() As String
        Dim SQL As String
        Dim Where As String
        Dim DBRequest As String
        Try

            ' Jet requires nested parentheses when joins are chained. Every join is LEFT, so with
            ' no filters, references without map units or child rows still appear with empty map
            ' columns. A condition on a left-joined table's column drops references that have no
            ' row there, because that column is Null for them.
            SQL = "SELECT DISTINCTROW tblRefGeologicInfo.[First author], tblRefGeologicInfo.[Publication title], tblRefGeologicInfo.Hectant, tblRefGeologicInfo.[Publication date], tblRefGeologicInfo.[Reference ID code], tblMapUnit.MapUnitLabel, tblMapUnit.MapUnitName, tblMapSubUnit.MapSubunitName, tblMapSubUnit.MapSubunitModifier " _
               & "FROM tblRefGeologicInfo LEFT JOIN (((((tblMapUnit LEFT JOIN tblAge ON tblMapUnit.MapUnitPK = tblAge.MapUnitFK) LEFT JOIN tblEnvironment ON tblMapUnit.MapUnitPK = tblEnvironment.MapUnitFK) LEFT JOIN ((((tblMapSubUnit LEFT JOIN tblMapSubUnitColors ON tblMapSubUnit.MapSubUnitPK = tblMapSubUnitColors.MapSubUnitFK) LEFT JOIN tblMapSubUnitHandSampleTexture ON tblMapSubUnit.MapSubUnitPK = tblMapSubUnitHandSampleTexture.MapSubUnitFK) LEFT JOIN tblMapSubUnitLithologyMineralComp ON tblMapSubUnit.MapSubUnitPK = tblMapSubUnitLithologyMineralComp.MapSubUnitFK) LEFT JOIN tblMapSubUnitOutcropMajorStuctures ON tblMapSubUnit.MapSubUnitPK = tblMapSubUnitOutcropMajorStuctures.MapSubUnitFK) ON tblMapUnit.MapUnitPK = tblMapSubUnit.MapUnitFK) LEFT JOIN tblStratigraphic ON tblMapUnit.MapUnitPK = tblStratigraphic.MapUnitFK) LEFT JOIN tblThickness ON tblMapUnit.MapUnitPK = tblThickness.MapUnitFK) ON tblRefGeologicInfo.[Reference ID code] = tblMapUnit.ReferenceIDcode"
            ' Sentinel value: each conditional block compares Where with exactly " Where " to
            ' decide whether the next condition needs a leading " and ". The same exact text, with
            ' its spaces and capital W, is also tested further down, so it must not be changed in
            ' one place only.
            Where = " Where "
            'Build where clause based on search parameters everything
            'is an AND operation to narrow the search
            If Publicationtitle.Text <> vbNullString Then
                ' Only the first condition added skips the " and "; for example, a title of Basin
                ' alone gives " Where [Publication title] LIKE '%Basin%'", which matches any title
                ' containing Basin.
                If Where = " Where " Then
                    Where = Where & "[Publication title] LIKE '%" & SqlText(Publicationtitle.Text) & "%'"
                Else
                    Where = Where & " and [Publication title] LIKE '%" & SqlText(Publicationtitle.Text) & "%'"
                End If
            End If
            ' The Publication place column is filtered here but is not among the selected columns,
            ' so it does not show in the results.
            If Publicationplace.Text <> vbNullString Then
                If Where = " Where " Then
                    Where = Where & "[Publication place] LIKE '%" & SqlText(Publicationplace.Text) & "%'"
                Else
                    Where = Where & " and [Publication place] LIKE '%" & SqlText(Publicationplace.Text) & "%'"
                End If
            End If
            ' Hectant and Series name use exact equality, unlike the substring LIKE used for
            ' titles and places, so the typed text must match the stored value in full.
            If Hectant.Text <> vbNullString Then
                If Where = " Where " Then
                    Where = Where & "Hectant = '" & SqlText(Hectant.Text) & "'"
                Else
                    Where = Where & " and Hectant = '" & SqlText(Hectant.Text) & "'"
                End If
            End If
            If Seriesname.Text <> vbNullString Then
                If Where = " Where " Then
                    Where = Where & "[Series name] = '" & SqlText(Seriesname.Text) & "'"
                Else
                    Where = Where & " and [Series name] = '" & SqlText(Seriesname.Text) & "'"
                End If
            End If
            ' A combo with no selection has SelectedItem Nothing and adds no condition; Col1 of
            ' the selected item is the value compared, and it is resolved late-bound at run time.
            If Not IsNothing(Originator.SelectedItem) Then
                If Where = " Where " Then
                    Where = Where & "[Originator] = '" & SqlText(Originator.SelectedItem.Col1) & "'"
                Else
                    Where = Where & " and [Originator] = '" & SqlText(Originator.SelectedItem.Col1) & "'"
                End If
            End If
            ' The range applies only when both boxes are filled. Non-numeric stored dates count as
            ' 0. Val and Str turn the typed text into numbers, so From 1980abc and To 1990 give
            ' BETWEEN  1980 AND  1990, with Str adding a leading space to positive numbers.
            If PublicationdateFrom.Text <> vbNullString And PublicationdateTo.Text <> vbNullString Then
                If Where = " Where " Then
                    Where = Where & "IIf(Not IsNumeric([Publication date]),0,CLng([Publication date]))  BETWEEN " & Str(Val(PublicationdateFrom.Text)) & " AND " & Str(Val(PublicationdateTo.Text))
                Else
                    Where = Where & " and IIf(Not IsNumeric([Publication date]),0,CLng([Publication date]))  BETWEEN " & Str(Val(PublicationdateFrom.Text)) & " AND " & Str(Val(PublicationdateTo.Text))

                End If
            Else
                ' With only From filled, the date must equal that text exactly; with only To
                ' filled, no date condition is added at all.
                If PublicationdateFrom.Text <> vbNullString Then
                    If Where = " Where " Then
                        Where = Where & "[Publication date] = '" & SqlText(PublicationdateFrom.Text) & "'"
                    Else
                        Where = Where & " and [Publication date] = '" & SqlText(PublicationdateFrom.Text) & "'"
                    End If
                End If
            End If
            If Not IsNothing(Geospatialformat.SelectedItem) Then
                If Where = " Where " Then
                    Where = Where & "[Geospatial format] = '" & SqlText(Geospatialformat.SelectedItem.Col1) & "'"
                Else
                    Where = Where & " and [Geospatial format] = '" & SqlText(Geospatialformat.SelectedItem.Col1) & "'"
                End If
            End If
            If Not IsNothing(cboSeekRefID.SelectedItem) Then
                If Where = " Where " Then
                    Where = Where & "[Reference ID code] = '" & SqlText(cboSeekRefID.SelectedItem.Col1) & "'"
                Else
                    Where = Where & " and [Reference ID code] = '" & SqlText(cboSeekRefID.SelectedItem.Col1) & "'"

                End If
            End If
            ' Case in the column name does not matter to Jet, so [first AUTHOR] refers to the same
            ' column as [First author] in the SELECT.
            If Firstauthor.Text <> vbNullString Then
                If Where = " Where " Then
                    Where = Where & "[first AUTHOR] LIKE '%" & SqlText(Firstauthor.Text) & "%'"
                Else
                    Where = Where & " and [first AUTHOR] LIKE '%" & SqlText(Firstauthor.Text) & "%'"
                End If
            End If
            If Firsteditor.Text <> vbNullString Then
                If Where = " Where " Then
                    Where = Where & "[First editor] LIKE '%" & SqlText(Firsteditor.Text) & "%'"
                Else
                    Where = Where & " and [First editor] LIKE '%" & SqlText(Firsteditor.Text) & "%'"

                End If
            End If
            ' The four age combos use a substring LIKE on the chosen value, so a selected term
            ' also matches stored values that contain it inside longer text.
            If Not IsNothing(MinimumStratAge.SelectedItem) Then
                If Where = " Where " Then
                    Where = Where & "tblage.[MinimumStratAge] LIKE '%" & SqlText(MinimumStratAge.SelectedItem.Col1) & "%'"
                Else
                    Where = Where & " and tblage.[MinimumStratAge] LIKE '%" & SqlText(MinimumStratAge.SelectedItem.Col1) & "%'"

                End If
            End If
            If Not IsNothing(MaximumStratAge.SelectedItem) Then
                If Where = " Where " Then
                    Where = Where & "tblage.[MaximumStratAge] LIKE '%" & SqlText(MaximumStratAge.SelectedItem.Col1) & "%'"
                Else
                    Where = Where & " and tblage.[MaximumStratAge] LIKE '%" & SqlText(MaximumStratAge.SelectedItem.Col1) & "%'"

                End If
            End If
            If Not IsNothing(QueriedMinStrat.SelectedItem) Then
                If Where = " Where " Then
                    Where = Where & "tblage.[QueriedMinStrat] LIKE '%" & SqlText(QueriedMinStrat.SelectedItem.Col1) & "%'"
                Else
                    Where = Where & " and tblage.[QueriedMinStrat] LIKE '%" & SqlText(QueriedMinStrat.SelectedItem.Col1) & "%'"

                End If
            End If
            If Not IsNothing(QueriedMaxStrat.SelectedItem) Then
                If Where = " Where " Then
                    Where = Where & "tblage.[QueriedMaxStrat] LIKE '%" & SqlText(QueriedMaxStrat.SelectedItem.Col1) & "%'"
                Else
                    Where = Where & " and tblage.[QueriedMaxStrat] LIKE '%" & SqlText(QueriedMaxStrat.SelectedItem.Col1) & "%'"

                End If
            End If
            ' From here on, several blocks always prepend " and " even when no earlier condition
            ' exists; they rely on the leading " and " being removed near the end of this
            ' function.
            If Not IsNothing(StratAgeRelation.SelectedItem) Then
                Where = Where & " and tblage.[StratAgeRelation] = '" & SqlText(StratAgeRelation.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(AgeCertainty.SelectedItem) Then
                Where = Where & " and tblage.[AgeCertainty] = '" & SqlText(AgeCertainty.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(RadioAgePrefix.SelectedItem) Then

                Where = Where & " and tblage.[RadioAgePrefix] = '" & SqlText(RadioAgePrefix.SelectedItem.Col1) & "'"

            End If
            If Not IsNothing(RadiometricAgeType.SelectedItem) Then
                Where = Where & " and tblage.[RadiometricAgeType] = '" & SqlText(RadiometricAgeType.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(RemMagnetPolarity.SelectedItem) Then
                Where = Where & " and tblage.[RemMagnetPolarity] = '" & SqlText(RemMagnetPolarity.SelectedItem.Col1) & "'"
            End If
            ' Environment filters join through tblEnvironment, so only references whose map units
            ' have an environment row can pass them.
            If Not IsNothing(GeneticOrigin.SelectedItem) Then
                Where = Where & " and tblEnvironment.[GeneticOrigin] = '" & SqlText(GeneticOrigin.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(Paleogeomorphology.SelectedItem) Then
                If Where = " Where " Then
                    Where = Where & "tblEnvironment.[Paleogeomorphology] LIKE '%" & SqlText(Paleogeomorphology.SelectedItem.Col1) & "%'"
                Else
                    Where = Where & " and tblEnvironment.[Paleogeomorphology] LIKE '%" & SqlText(Paleogeomorphology.SelectedItem.Col1) & "%'"

                End If
            End If
            ' A checked box requires the flag to be TRUE; an unchecked box adds nothing, so it
            ' never filters for FALSE.
            If Geochemistry.Checked = True Then
                Where = Where & " and tblEnvironment.[Geochemistry] = TRUE"
            End If
            If Petrography.Checked = True Then
                Where = Where & " and tblEnvironment.[Petrography] = TRUE"
            End If
            If Paleontology.Checked = True Then
                Where = Where & " and tblEnvironment.[Paleontology] = TRUE"
            End If
            ' Thickness values are matched as substrings, not compared numerically, so typing 10
            ' also matches 110 or 1000.
            If MinimumThickness.Text <> vbNullString Then
                If Where = " Where " Then
                    Where = Where & "tblThickness.[MinimumThickness] LIKE '%" & SqlText(MinimumThickness.Text) & "%'"
                Else
                    Where = Where & " and tblThickness.[MinimumThickness] LIKE '%" & SqlText(MinimumThickness.Text) & "%'"
                End If
            End If
            If MaximumThickness.Text <> vbNullString Then
                If Where = " Where " Then
                    Where = Where & "tblThickness.[MaximumThickness] LIKE '%" & SqlText(MaximumThickness.Text) & "%'"
                Else
                    Where = Where & " and tblThickness.[MaximumThickness] LIKE '%" & SqlText(MaximumThickness.Text) & "%'"
                End If
            End If
            If TypicalThickness.Text <> vbNullString Then
                If Where = " Where " Then
                    Where = Where & "tblThickness.[TypicalThickness] LIKE '%" & SqlText(TypicalThickness.Text) & "%'"
                Else
                    Where = Where & " and tblThickness.[TypicalThickness] LIKE '%" & SqlText(TypicalThickness.Text) & "%'"
                End If
            End If
            ' Stratigraphic names match as substrings; the table name's casing differs from the
            ' FROM clause, which Jet accepts.
            If Terrane.Text <> vbNullString Then
                Where = Where & " and tblSTRATIGRAPHIC.[Terrane] LIKE '%" & SqlText(Terrane.Text) & "%'"

            End If
            If Group.Text <> vbNullString Then
                Where = Where & " and tblSTRATIGRAPHIC.[Group] LIKE '%" & SqlText(Group.Text) & "%'"

            End If
            If Formation.Text <> vbNullString Then
                Where = Where & " and tblSTRATIGRAPHIC.[Formation] LIKE '%" & SqlText(Formation.Text) & "%'"

            End If
            If Member.Text <> vbNullString Then
                Where = Where & " and tblSTRATIGRAPHIC.[Member] LIKE '%" & SqlText(Member.Text) & "%'"
            End If
            ' Color, outcrop, texture and lithology filters apply to subunit child tables, so they
            ' keep only references with a subunit row that has a matching child row.
            If Not IsNothing(FreshColorKeyword.SelectedItem) Then
                Where = Where & " and tblMapSubUnitColors.[FreshColorKeyword] = '" & SqlText(FreshColorKeyword.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(WeatheredColorKey.SelectedItem) Then
                Where = Where & " and tblMapSubUnitColors.[WeatheredColorKey] = '" & SqlText(WeatheredColorKey.SelectedItem.Col1) & "'"
            End If
            If FreshColorModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitColors.[FreshColorModifier] LIKE '%" & SqlText(FreshColorModifier.Text) & "%'"
            End If
            If WeatheredColorModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitColors.[WeatheredColorModifier] LIKE '%" & SqlText(WeatheredColorModifier.Text) & "%'"
            End If
            If Not IsNothing(Layering.SelectedItem) Then
                Where = Where & " and tblMapSubUnitOutcropMajorStuctures.[Layering] = '" & SqlText(Layering.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(OutcropType.SelectedItem) Then
                Where = Where & " and tblMapSubUnitOutcropMajorStuctures.[OutcropType] = '" & SqlText(OutcropType.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(OutcropSizeandShape.SelectedItem) Then
                Where = Where & " and tblMapSubUnitOutcropMajorStuctures.[OutcropSizeandShape] = '" & SqlText(OutcropSizeandShape.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(DeformationBreakage.SelectedItem) Then
                Where = Where & " and tblMapSubUnitOutcropMajorStuctures.[DeformationBreakage] = '" & SqlText(DeformationBreakage.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(GeneralStructureTerms.SelectedItem) Then
                Where = Where & " and tblMapSubUnitOutcropMajorStuctures.[GeneralStructureTerms] = '" & SqlText(GeneralStructureTerms.SelectedItem.Col1) & "'"
            End If
            If LayeringModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitOutcropMajorStuctures.[LayeringModifier] LIKE '%" & SqlText(LayeringModifier.Text) & "%'"
            End If
            If OutcropModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitOutcropMajorStuctures.[OutcropModifier] LIKE '%" & SqlText(OutcropModifier.Text) & "%'"
            End If
            If DeformationModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitOutcropMajorStuctures.[DeformationModifier] LIKE '%" & SqlText(DeformationModifier.Text) & "%'"
            End If
            If GeneralStructureModifier.Text <> vbNullString Then
                ' The column name here contains a space, [General StructureModifier], unlike its
                ' neighbours, and it must match the table as stored.
                Where = Where & " and tblMapSubUnitOutcropMajorStuctures.[General StructureModifier] LIKE '%" & SqlText(GeneralStructureModifier.Text) & "%'"
            End If
            ' Hand-sample texture combos compare for equality, and the modifier text boxes below
            ' use substring LIKE; the lithology block further down follows the same split.
            If Not IsNothing(PostDepositionProcessAmount.SelectedItem) Then
                Where = Where & " and tblMapSubUnitHandSampleTexture.[PostDepositionProcessAmount] = '" & SqlText(PostDepositionProcessAmount.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(CrystalGrainsSizeShape.SelectedItem) Then
                Where = Where & " and tblMapSubUnitHandSampleTexture.[CrystalGrainsSizeShape] = '" & SqlText(CrystalGrainsSizeShape.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(VoidsSizeandShape.SelectedItem) Then
                Where = Where & " and tblMapSubUnitHandSampleTexture.[VoidsSizeandShape] = '" & SqlText(VoidsSizeandShape.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(GeneralTextureTerms.SelectedItem) Then
                Where = Where & " and tblMapSubUnitHandSampleTexture.[GeneralTextureTerms] = '" & SqlText(GeneralTextureTerms.SelectedItem.Col1) & "'"
            End If
            If PostDepositionProcessModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitHandSampleTexture.[PostDepositionProcessModifier] LIKE '%" & SqlText(PostDepositionProcessModifier.Text) & "%'"
            End If
            If CrystalGrainsSizeShapeModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitHandSampleTexture.[CrystalGrainsSizeShapeModifier] LIKE '%" & SqlText(CrystalGrainsSizeShapeModifier.Text) & "%'"
            End If
            If VoidsSizeandShapeModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitHandSampleTexture.[VoidsSizeandShapeModifier] LIKE '%" & SqlText(VoidsSizeandShapeModifier.Text) & "%'"
            End If
            If GeneralTextureTermsModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitHandSampleTexture.[GeneralTextureTermsModifier] LIKE '%" & SqlText(GeneralTextureTermsModifier.Text) & "%'"
            End If
            If Not IsNothing(PiecesCrystalsClasts.SelectedItem) Then
                Where = Where & " and tblMapSubUnitLithologyMineralComp.[PiecesCrystalsClasts] = '" & SqlText(PiecesCrystalsClasts.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(OpenSpaceFillingComposition.SelectedItem) Then
                Where = Where & " and tblMapSubUnitLithologyMineralComp.[OpenSpaceFillingComposition] = '" & SqlText(OpenSpaceFillingComposition.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(PostDepositionProcessComposition.SelectedItem) Then
                Where = Where & " and tblMapSubUnitLithologyMineralComp.[PostDepositionProcessComposition] = '" & SqlText(PostDepositionProcessComposition.SelectedItem.Col1) & "'"
            End If
            If Not IsNothing(GeneralCompositionTerms.SelectedItem) Then
                Where = Where & " and tblMapSubUnitLithologyMineralComp.[GeneralCompositionTerms] = '" & SqlText(GeneralCompositionTerms.SelectedItem.Col1) & "'"
            End If
            If PiecesCrystalsClastsModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitLithologyMineralComp.[PiecesCrystalsClastsModifier] LIKE '%" & SqlText(PiecesCrystalsClastsModifier.Text) & "%'"
            End If
            If BackgroundFillingCompModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitLithologyMineralComp.[BackgroundFillingCompModifier] LIKE '%" & SqlText(BackgroundFillingCompModifier.Text) & "%'"
            End If
            If AlterationModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitLithologyMineralComp.[AlterationModifier] LIKE '%" & SqlText(AlterationModifier.Text) & "%'"
            End If
            If GeneralCompModifier.Text <> vbNullString Then
                Where = Where & " and tblMapSubUnitLithologyMineralComp.[GeneralCompModifier] LIKE '%" & SqlText(GeneralCompModifier.Text) & "%'"
            End If


            ' Removes a leading " and " left by the always-and blocks. If Age certainty is the
            ' only filter, Where is " Where  and tblage.[AgeCertainty] = 'x'". Its first 11
            ' characters are " Where  and", and Mid from character 12 keeps " tblage...", giving "
            ' where  tblage.[AgeCertainty] = 'x'".
            If Mid(Where, 1, 11) = " Where  and" Then Where = " where " & Mid(Where, 12)
            ' Results are sorted by first author and then by the Hectant value.
            DBRequest = " ORDER BY tblRefGeologicInfo.[First author], tblRefGeologicInfo.Hectant"
            ' When no control added a condition, Where still holds the sentinel, so no WHERE
            ' clause is added and every joined row is returned.
            If Where = " Where " Then
                SQL = SQL & DBRequest
            Else
                SQL = SQL & Where & DBRequest
            End If
            Return SQL
        Catch ex As Exception
            ' The caller receives Nothing, so the message shown here is followed by the failure of
            ' the command that uses it.
            MsgBox(ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Doubles each single quote so a value stays inside its quoted SQL literal; for example,
    ''' O'Neil becomes O''Neil. Percent and underscore signs are not changed, so inside LIKE
    ''' patterns they still act as wildcards.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets the search controls and results so that the next search starts from no conditions.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Call ClearForm()
        lsvResults.Items.Clear()
        cboSeekRefID.Select()
        ' Uses the same "N records" wording that cmdSearch_Click writes after a search.
        lblRecCount.Text = "0 records"
    End Sub
    ''' <summary>
    ''' Blanks text boxes and deselects combo boxes on the three tab pages, which BuildSearchSQL
    ''' then reads as absent filters.
    ''' </summary>
    Private Sub ClearForm()
        'Call this to clear form  for new search
        Dim objcontrol As Control
        Dim objtext As TextBox
        Dim objCombo As MTGCComboBox

        ' Controls only yields direct children of the tab page, so controls inside nested
        ' containers are not reached. The GetType Is test matches only the exact type, not
        ' subclasses, and check boxes are left as they are.
        For Each objcontrol In TabPage1.Controls
            If objcontrol.GetType Is GetType(TextBox) Then
                ' The assignment from Control to TextBox is an implicit narrowing conversion,
                ' allowed because Option Strict is Off.
                objtext = objcontrol
                objtext.Text = ""
            End If
            If objcontrol.GetType Is GetType(MTGCComboBox) Then
                objCombo = objcontrol
                ' An index of -1 leaves SelectedItem as Nothing, which is the no-selection case
                ' that BuildSearchSQL skips.
                objCombo.SelectedIndex = -1
            End If

        Next
        ' The same reset for the second tab page's direct child controls.
        For Each objcontrol In TabPage2.Controls
            If objcontrol.GetType Is GetType(TextBox) Then
                objtext = objcontrol
                objtext.Text = ""
            End If
            If objcontrol.GetType Is GetType(MTGCComboBox) Then
                objCombo = objcontrol
                objCombo.SelectedIndex = -1
            End If
        Next
        ' The same reset for the third tab page's direct child controls.
        For Each objcontrol In TabPage3.Controls
            If objcontrol.GetType Is GetType(TextBox) Then
                objtext = objcontrol
                objtext.Text = ""
            End If
            If objcontrol.GetType Is GetType(MTGCComboBox) Then
                objCombo = objcontrol
                objCombo.SelectedIndex = -1
            End If
        Next
    End Sub


End Class
