' Fills the search form's lookup drop-downs when the form loads by running one saved query per
' list over a single OleDb connection. Each list goes through the same steps: build a command
' whose text is a query name, let a data adapter fill a DataSet table, copy one source field into
' a new string DataTable with a space-free column name, then give that table and its column name
' to the combo. Three pairs of combos share a single copied table, so both members of a pair offer
' the same entries. A wait cursor covers the whole load. Any exception stops the remaining lists,
' restores the cursor and shows the message.
Imports VeldeTec.GeneralFunctionsModule
Imports VeldeTec.modDorletor
Imports System.Data.OleDb

Partial Public Class frmSearchDB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form loads, so the lists are filled before the user can pick a search value.
    ''' All of the work sits in one Try block, so the blocks run strictly in order. A failure in any
    ''' block leaves the later combos unfilled, while the combos filled before it keep their data.
    ''' </summary>
    Private Sub frmSearchDB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            'RefID combo box code

            Dim cn As OleDbConnection
            Dim cmd1 As OleDbCommand

            ' The helper supplies the connection string. The single connection object built from
            ' it is passed to every command below, so changing this value points all lists at
            ' another database at once.
            Dim connectionstring As String = GetDorletorConnectionString()

            ' The connection is never opened here. When an adapter's Fill finds the connection
            ' closed, it opens it for that call and closes it again, so each list gets its own
            ' open and close on this one object.
            cn = New OleDbConnection(connectionstring)
            ' The command text is the name of a query saved in the database, not SQL text. The
            ' next line makes the provider call it by that name, so renaming the saved query means
            ' changing this string.
            cmd1 = New OleDb.OleDbCommand("qryRefGeoInfo", cn)
            cmd1.CommandType = CommandType.StoredProcedure

            Dim da1 As OleDbDataAdapter
            ' The adapter takes cmd1 as its select command; Fill below is what actually runs the
            ' query.
            da1 = New System.Data.OleDb.OleDbDataAdapter(cmd1)

            'Create the dataset
            Dim ds1 As New System.Data.DataSet
            Dim dr1 As System.Data.DataRow

            ' The cursor changes before tooltips and any database work, and both the success path
            ' and the Catch path set it back. LoadToolTips runs inside the Try, so if it throws,
            ' no list is loaded at all.
            Cursor = Cursors.WaitCursor

            'Load tooltips
            LoadToolTips()
            ' The rows land in a DataSet table named RefID. The For Each below must look the table
            ' up by exactly this name; a mismatch returns Nothing, the loop throws, and control
            ' jumps to Catch. If the query returns no rows, the loop does nothing and the combo
            ' gets an empty table.
            da1.Fill(ds1, "RefID")

            'create a datatable
            Dim dt1 As New DataTable

            ' The copy table gets four string columns whose names have no spaces. The source
            ' fields below have spaces in their names, and these four names are the ones the combo
            ' is later told to use, so they must match the SourceDataString entries letter for
            ' letter.
            dt1.Columns.Add("ReferenceIDcode", Type.GetType("System.String"))
            dt1.Columns.Add("FirstAuthor", Type.GetType("System.String"))
            dt1.Columns.Add("PublicationTitle", Type.GetType("System.String"))
            dt1.Columns.Add("PublicationDate", Type.GetType("System.String"))

            ' Each fetched row becomes one new row in the same order, with no sorting or duplicate
            ' removal. If the query returns 12 rows, dt1 ends with 12 rows, so order and
            ' duplicates are decided entirely by the saved query.
            For Each dr1 In ds1.Tables("RefID").Rows
                Dim dr As DataRow = dt1.NewRow
                ' Source fields are read by their names as the query returns them, spaces
                ' included. If the saved query renames a field, this lookup throws and the Catch
                ' shows that message instead of filling the list. A null field value is copied
                ' across as DBNull.
                dr("ReferenceIDcode") = dr1.Item("Reference ID code")
                dr("FirstAuthor") = dr1.Item("First Author")
                dr("PublicationTitle") = dr1.Item("Publication Title")
                dr("PublicationDate") = dr1.Item("Publication Date")
                dt1.Rows.Add(dr)
            Next

            With cboSeekRefID
                ' The selection is cleared before the contents are replaced, so no index left from
                ' an earlier state points into the new list.
                .SelectedIndex = -1
                ' Emptying the items first means the entries come only from the table assigned
                ' below.
                .Items.Clear()
                ' Every combo in this method gets the same three settings in the same order:
                ' loading type, column names, then table. A new list should follow that order.
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                ' An upper bound of 3 makes a four-element array, one entry per column in dt1, in
                ' the same order the columns were added. Adding a column to dt1 means raising the
                ' bound and adding its name here.
                .SourceDataString = New String(3) {"ReferenceIDcode", "FirstAuthor", "PublicationTitle", "PublicationDate"} 'questo sara' la variabile che conterra' i nomi dei campi che popolano la combo
                ' dt1 is handed over last and is not touched again in this method.
                .SourceDataTable = dt1
            End With


            ' From here on, each list repeats the reference-list steps with a single column. It
            ' clears the combo, runs its own saved query, copies one field into a one-column table
            ' and binds that table.
            Hectant.Items.Clear()

            Dim cmd2 As OleDbCommand
            ' The new command reuses cn instead of making another connection, so all queries go to
            ' the same database.
            cmd2 = New System.Data.OleDb.OleDbCommand("qryHectant", cn)
            cmd2.CommandType = CommandType.StoredProcedure

            Dim da2 As OleDbDataAdapter
            da2 = New System.Data.OleDb.OleDbDataAdapter(cmd2)

            'Create the dataset
            Dim ds2 As New System.Data.DataSet
            Dim dr2 As System.Data.DataRow

            ' The DataSet table name only has to match the lookup in the loop below; it never
            ' reaches the combo.
            da2.Fill(ds2, "Hectant")

            'create a datatable
            Dim dt2 As New DataTable

            dt2.Columns.Add("Hectant", Type.GetType("System.String"))

            For Each dr2 In ds2.Tables("Hectant").Rows
                Dim dr_2 As DataRow = dt2.NewRow
                ' The query's field distHectant is stored under the name Hectant. That new name is
                ' the one the combo is given two lines later.
                dr_2("Hectant") = dr2.Item("distHectant")
                dt2.Rows.Add(dr_2)
            Next

            With Hectant
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                ' An upper bound of 0 makes a one-element array that holds the table's only column
                ' name. The single-column blocks below all use this form.
                .SourceDataString = New String(0) {"Hectant"}
                .SourceDataTable = dt2
            End With


            ' Series names come from a field whose name has a space. Copying them into a
            ' space-free column gives the combo a column name that matches its SourceDataString.
            Seriesname.Items.Clear()


            ' The numeric suffixes on these locals are labels, not the order the blocks run in.
            ' All of them share one procedure scope, so a new block needs a suffix that is not
            ' already used, or the declarations clash.
            Dim cmd3 As OleDbCommand
            cmd3 = New System.Data.OleDb.OleDbCommand("qrySeriesName", cn)
            cmd3.CommandType = CommandType.StoredProcedure

            Dim da3 As OleDbDataAdapter
            da3 = New System.Data.OleDb.OleDbDataAdapter(cmd3)

            'Create the dataset
            Dim ds3 As New System.Data.DataSet
            Dim dr3 As System.Data.DataRow

            da3.Fill(ds3, "Seriesname")

            'create a datatable
            Dim dt3 As New DataTable

            dt3.Columns.Add("Seriesname", Type.GetType("System.String"))

            For Each dr3 In ds3.Tables("Seriesname").Rows
                Dim dr_3 As DataRow = dt3.NewRow
                dr_3("Seriesname") = dr3.Item("Series name")
                dt3.Rows.Add(dr_3)
            Next

            With Seriesname
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"Seriesname"}
                .SourceDataTable = dt3
            End With


            ' Here the source field and the target column have the same name. The copy still
            ' builds a table holding only this one string column, which is the shape every combo
            ' here receives.
            Originator.Items.Clear()


            Dim cmd17 As OleDbCommand
            cmd17 = New System.Data.OleDb.OleDbCommand("qryOriginator", cn)
            cmd17.CommandType = CommandType.StoredProcedure

            Dim da17 As OleDbDataAdapter
            da17 = New System.Data.OleDb.OleDbDataAdapter(cmd17)

            'Create the dataset
            Dim ds17 As New System.Data.DataSet
            Dim dr17 As System.Data.DataRow

            da17.Fill(ds17, "Originator")

            'create a datatable
            Dim dt17 As New DataTable

            dt17.Columns.Add("Originator", Type.GetType("System.String"))

            For Each dr17 In ds17.Tables("Originator").Rows
                Dim dr_17 As DataRow = dt17.NewRow
                ' The value is read from the query field named Originator and written to the
                ' column with the same name in dt17.
                dr_17("Originator") = dr17.Item("Originator")
                dt17.Rows.Add(dr_17)
            Next

            With Originator
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"Originator"}
                .SourceDataTable = dt17
            End With


            ' The geospatial format list reads its values from a source field named with a space
            ' and stores them under the space-free column name.
            Geospatialformat.Items.Clear()


            Dim cmd8 As OleDbCommand
            cmd8 = New System.Data.OleDb.OleDbCommand("qryGeospatialFormat", cn)
            cmd8.CommandType = CommandType.StoredProcedure

            Dim da8 As OleDbDataAdapter
            da8 = New System.Data.OleDb.OleDbDataAdapter(cmd8)

            'Create the dataset
            Dim ds8 As New System.Data.DataSet
            Dim dr8 As System.Data.DataRow

            da8.Fill(ds8, "Geospatialformat")

            'create a datatable
            Dim dt8 As New DataTable

            dt8.Columns.Add("Geospatialformat", Type.GetType("System.String"))

            For Each dr8 In ds8.Tables("Geospatialformat").Rows
                Dim dr_8 As DataRow = dt8.NewRow
                dr_8("Geospatialformat") = dr8.Item("Geospatial format")
                dt8.Rows.Add(dr_8)
            Next

            With Geospatialformat
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"Geospatialformat"}
                .SourceDataTable = dt8
            End With

            ' The minimum and maximum stratigraphic age lists come from two separate saved
            ' queries, so each gets its own table and can hold different entries.
            MinimumStratAge.Items.Clear()


            Dim cmd14 As OleDbCommand
            cmd14 = New System.Data.OleDb.OleDbCommand("qryMinimumStratAge", cn)
            cmd14.CommandType = CommandType.StoredProcedure

            Dim da14 As OleDbDataAdapter
            da14 = New System.Data.OleDb.OleDbDataAdapter(cmd14)

            'Create the dataset
            Dim ds14 As New System.Data.DataSet
            Dim dr14 As System.Data.DataRow

            da14.Fill(ds14, "MinimumStratAge")

            'create a datatable
            Dim dt14 As New DataTable

            dt14.Columns.Add("MinimumStratAge", Type.GetType("System.String"))

            For Each dr14 In ds14.Tables("MinimumStratAge").Rows
                Dim dr_14 As DataRow = dt14.NewRow
                ' The field name must match the saved query's output exactly, spaces and capitals
                ' included.
                dr_14("MinimumStratAge") = dr14.Item("Minimum stratigraphic age")
                dt14.Rows.Add(dr_14)
            Next

            With MinimumStratAge
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"MinimumStratAge"}
                .SourceDataTable = dt14
            End With


            ' This block mirrors the minimum-age block, with its own query and source field.
            MaximumStratAge.Items.Clear()


            Dim cmd15 As OleDbCommand
            cmd15 = New System.Data.OleDb.OleDbCommand("qryMaximumStratAge", cn)
            cmd15.CommandType = CommandType.StoredProcedure

            Dim da15 As OleDbDataAdapter
            da15 = New System.Data.OleDb.OleDbDataAdapter(cmd15)

            'Create the dataset
            Dim ds15 As New System.Data.DataSet
            Dim dr15 As System.Data.DataRow

            da15.Fill(ds15, "MaximumStratAge")

            'create a datatable
            Dim dt15 As New DataTable

            dt15.Columns.Add("MaximumStratAge", Type.GetType("System.String"))

            For Each dr15 In ds15.Tables("MaximumStratAge").Rows
                Dim dr_15 As DataRow = dt15.NewRow
                dr_15("MaximumStratAge") = dr15.Item("Maximum stratigraphic age")
                dt15.Rows.Add(dr_15)
            Next

            With MaximumStratAge
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"MaximumStratAge"}
                .SourceDataTable = dt15
            End With


            ' Both queried-age combos are cleared together because the single query below feeds
            ' both of them.
            QueriedMinStrat.Items.Clear()
            QueriedMaxStrat.Items.Clear()
            Dim cmd23 As OleDbCommand
            cmd23 = New System.Data.OleDb.OleDbCommand("qryQueriedStratAge", cn)
            cmd23.CommandType = CommandType.StoredProcedure

            Dim da23 As OleDbDataAdapter
            da23 = New System.Data.OleDb.OleDbDataAdapter(cmd23)

            'Create the dataset
            Dim ds23 As New System.Data.DataSet
            Dim dr23 As System.Data.DataRow

            ' The table is named after the minimum combo only, even though its rows serve both
            ' combos.
            da23.Fill(ds23, "QueriedMinStrat")

            'create a datatable
            Dim dt23 As New DataTable

            ' dt23 has only this one column, and both queried-age combos are bound to it.
            dt23.Columns.Add("QueriedMinStrat", Type.GetType("System.String"))

            For Each dr23 In ds23.Tables("QueriedMinStrat").Rows
                Dim dr_23 As DataRow = dt23.NewRow
                dr_23("QueriedMinStrat") = dr23.Item("Queried stratigraphic age")
                dt23.Rows.Add(dr_23)
            Next

            With QueriedMinStrat
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"QueriedMinStrat"}
                .SourceDataTable = dt23
            End With

            With QueriedMaxStrat
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                ' The maximum combo is given the minimum column name because that is the only
                ' column in the shared dt23. A name that is not a column of dt23 would point the
                ' combo at a column that does not exist.
                .SourceDataString = New String(0) {"QueriedMinStrat"}
                ' This is the same table object the minimum combo received, so both show the same
                ' entries from one query run. A change to dt23's rows would show in both combos.
                .SourceDataTable = dt23
            End With


            ' The stratigraphic age relation list is read from its own saved query and source
            ' field.
            StratAgeRelation.Items.Clear()


            Dim cmd22 As OleDbCommand
            cmd22 = New System.Data.OleDb.OleDbCommand("qryStratAgeRelation", cn)
            cmd22.CommandType = CommandType.StoredProcedure

            Dim da22 As OleDbDataAdapter
            da22 = New System.Data.OleDb.OleDbDataAdapter(cmd22)

            'Create the dataset
            Dim ds22 As New System.Data.DataSet
            Dim dr22 As System.Data.DataRow

            da22.Fill(ds22, "StratAgeRelation")

            'create a datatable
            Dim dt22 As New DataTable

            dt22.Columns.Add("StratAgeRelation", Type.GetType("System.String"))

            For Each dr22 In ds22.Tables("StratAgeRelation").Rows
                Dim dr_22 As DataRow = dt22.NewRow
                dr_22("StratAgeRelation") = dr22.Item("Stratigraphic age relation")
                dt22.Rows.Add(dr_22)
            Next

            With StratAgeRelation
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"StratAgeRelation"}
                .SourceDataTable = dt22
            End With



            ' The age certainty values come from the field named Age certainty, which is copied
            ' into the space-free column AgeCertainty.
            AgeCertainty.Items.Clear()


            Dim cmd10 As OleDbCommand
            cmd10 = New System.Data.OleDb.OleDbCommand("qryAgeCertainty", cn)
            cmd10.CommandType = CommandType.StoredProcedure

            Dim da10 As OleDbDataAdapter
            da10 = New System.Data.OleDb.OleDbDataAdapter(cmd10)

            'Create the dataset
            Dim ds10 As New System.Data.DataSet
            Dim dr10 As System.Data.DataRow

            da10.Fill(ds10, "AgeCertainty")

            'create a datatable
            Dim dt10 As New DataTable

            dt10.Columns.Add("AgeCertainty", Type.GetType("System.String"))

            For Each dr10 In ds10.Tables("AgeCertainty").Rows
                Dim dr_10 As DataRow = dt10.NewRow
                dr_10("AgeCertainty") = dr10.Item("Age certainty")
                dt10.Rows.Add(dr_10)
            Next

            With AgeCertainty
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"AgeCertainty"}
                .SourceDataTable = dt10
            End With


            ' The radiometric age prefix list copies its values from the field named Radiometric
            ' age prefix.
            RadioAgePrefix.Items.Clear()


            Dim cmd21 As OleDbCommand
            cmd21 = New System.Data.OleDb.OleDbCommand("qryRadioAgePrefix", cn)
            cmd21.CommandType = CommandType.StoredProcedure

            Dim da21 As OleDbDataAdapter
            da21 = New System.Data.OleDb.OleDbDataAdapter(cmd21)

            'Create the dataset
            Dim ds21 As New System.Data.DataSet
            Dim dr21 As System.Data.DataRow

            da21.Fill(ds21, "RadioAgePrefix")

            'create a datatable
            Dim dt21 As New DataTable

            dt21.Columns.Add("RadioAgePrefix", Type.GetType("System.String"))

            For Each dr21 In ds21.Tables("RadioAgePrefix").Rows
                Dim dr_21 As DataRow = dt21.NewRow
                dr_21("RadioAgePrefix") = dr21.Item("Radiometric age prefix")
                dt21.Rows.Add(dr_21)
            Next

            With RadioAgePrefix
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"RadioAgePrefix"}
                .SourceDataTable = dt21
            End With


            ' The saved query here is qryRadioAgeType, while the DataSet table and the column take
            ' the combo's fuller name, RadiometricAgeType.
            RadiometricAgeType.Items.Clear()


            Dim cmd20 As OleDbCommand
            cmd20 = New System.Data.OleDb.OleDbCommand("qryRadioAgeType", cn)
            cmd20.CommandType = CommandType.StoredProcedure

            Dim da20 As OleDbDataAdapter
            da20 = New System.Data.OleDb.OleDbDataAdapter(cmd20)

            'Create the dataset
            Dim ds20 As New System.Data.DataSet
            Dim dr20 As System.Data.DataRow

            da20.Fill(ds20, "RadiometricAgeType")

            'create a datatable
            Dim dt20 As New DataTable

            dt20.Columns.Add("RadiometricAgeType", Type.GetType("System.String"))

            For Each dr20 In ds20.Tables("RadiometricAgeType").Rows
                Dim dr_20 As DataRow = dt20.NewRow
                dr_20("RadiometricAgeType") = dr20.Item("Radiometric age type")
                dt20.Rows.Add(dr_20)
            Next

            With RadiometricAgeType
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"RadiometricAgeType"}
                .SourceDataTable = dt20
            End With


            ' The remnant magnetic polarity list reads from qryRemMagPolar, and its source field
            ' name differs from the target column name.
            RemMagnetPolarity.Items.Clear()


            Dim cmd19 As OleDbCommand
            cmd19 = New System.Data.OleDb.OleDbCommand("qryRemMagPolar", cn)
            cmd19.CommandType = CommandType.StoredProcedure

            Dim da19 As OleDbDataAdapter
            da19 = New System.Data.OleDb.OleDbDataAdapter(cmd19)

            'Create the dataset
            Dim ds19 As New System.Data.DataSet
            Dim dr19 As System.Data.DataRow

            da19.Fill(ds19, "RemMagnetPolarity")

            'create a datatable
            Dim dt19 As New DataTable

            dt19.Columns.Add("RemMagnetPolarity", Type.GetType("System.String"))

            For Each dr19 In ds19.Tables("RemMagnetPolarity").Rows
                Dim dr_19 As DataRow = dt19.NewRow
                dr_19("RemMagnetPolarity") = dr19.Item("Remnant magnetic polarity")
                dt19.Rows.Add(dr_19)
            Next

            With RemMagnetPolarity
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"RemMagnetPolarity"}
                .SourceDataTable = dt19
            End With


            ' The source field is named GeneticEnvironmentOrigin and is stored under the shorter
            ' column name GeneticOrigin, which the combo is told to use.
            GeneticOrigin.Items.Clear()


            Dim cmd7 As OleDbCommand
            cmd7 = New System.Data.OleDb.OleDbCommand("qryGeneticOrigin", cn)
            cmd7.CommandType = CommandType.StoredProcedure

            Dim da7 As OleDbDataAdapter
            da7 = New System.Data.OleDb.OleDbDataAdapter(cmd7)

            'Create the dataset
            Dim ds7 As New System.Data.DataSet
            Dim dr7 As System.Data.DataRow

            da7.Fill(ds7, "GeneticOrigin")

            'create a datatable
            Dim dt7 As New DataTable

            dt7.Columns.Add("GeneticOrigin", Type.GetType("System.String"))

            For Each dr7 In ds7.Tables("GeneticOrigin").Rows
                Dim dr_7 As DataRow = dt7.NewRow
                dr_7("GeneticOrigin") = dr7.Item("GeneticEnvironmentOrigin")
                dt7.Rows.Add(dr_7)
            Next

            With GeneticOrigin
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"GeneticOrigin"}
                .SourceDataTable = dt7
            End With

            ' Paleogeomorphology uses the same name for its query field, its DataSet table and its
            ' target column.
            Paleogeomorphology.Items.Clear()


            Dim cmd18 As OleDbCommand
            cmd18 = New System.Data.OleDb.OleDbCommand("qryPaleogeomorphology", cn)
            cmd18.CommandType = CommandType.StoredProcedure

            Dim da18 As OleDbDataAdapter
            da18 = New System.Data.OleDb.OleDbDataAdapter(cmd18)

            'Create the dataset
            Dim ds18 As New System.Data.DataSet
            Dim dr18 As System.Data.DataRow

            da18.Fill(ds18, "Paleogeomorphology")

            'create a datatable
            Dim dt18 As New DataTable

            dt18.Columns.Add("Paleogeomorphology", Type.GetType("System.String"))

            For Each dr18 In ds18.Tables("Paleogeomorphology").Rows
                Dim dr_18 As DataRow = dt18.NewRow
                dr_18("Paleogeomorphology") = dr18.Item("Paleogeomorphology")
                dt18.Rows.Add(dr_18)
            Next

            With Paleogeomorphology
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"Paleogeomorphology"}
                .SourceDataTable = dt18
            End With


            ' Both colour combos are cleared together because one colour-keyword query supplies
            ' both lists.
            FreshColorKeyword.Items.Clear()
            WeatheredColorKey.Items.Clear()


            Dim cmd4 As OleDbCommand
            cmd4 = New System.Data.OleDb.OleDbCommand("qryColorKey", cn)
            cmd4.CommandType = CommandType.StoredProcedure

            Dim da4 As OleDbDataAdapter
            da4 = New System.Data.OleDb.OleDbDataAdapter(cmd4)

            'Create the dataset
            Dim ds4 As New System.Data.DataSet
            Dim dr4 As System.Data.DataRow

            ' The table is named after the fresh-colour combo only, though its rows end up in both
            ' colour combos.
            da4.Fill(ds4, "FreshColorKeyword")

            'create a datatable
            Dim dt4 As New DataTable

            dt4.Columns.Add("FreshColorKeyword", Type.GetType("System.String"))

            For Each dr4 In ds4.Tables("FreshColorKeyword").Rows
                Dim dr_4 As DataRow = dt4.NewRow
                ' The source field ColorKeyword becomes the column FreshColorKeyword, and both
                ' colour combos refer to that column name.
                dr_4("FreshColorKeyword") = dr4.Item("ColorKeyword")
                dt4.Rows.Add(dr_4)
            Next

            With FreshColorKeyword
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"FreshColorKeyword"}
                .SourceDataTable = dt4
            End With


            With WeatheredColorKey
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                ' The weathered-colour combo uses the fresh-colour column name because that is the
                ' only column in the shared dt4.
                .SourceDataString = New String(0) {"FreshColorKeyword"}
                ' This is the same table object as the fresh-colour combo, so both colour lists
                ' always hold the same keywords.
                .SourceDataTable = dt4
            End With


            ' Layering keeps one name for the query field and the target column. It still gets its
            ' own one-column string table.
            Layering.Items.Clear()


            Dim cmd12 As OleDbCommand
            cmd12 = New System.Data.OleDb.OleDbCommand("qryLayering", cn)
            cmd12.CommandType = CommandType.StoredProcedure

            Dim da12 As OleDbDataAdapter
            da12 = New System.Data.OleDb.OleDbDataAdapter(cmd12)

            'Create the dataset
            Dim ds12 As New System.Data.DataSet
            Dim dr12 As System.Data.DataRow

            da12.Fill(ds12, "Layering")

            'create a datatable
            Dim dt12 As New DataTable

            dt12.Columns.Add("Layering", Type.GetType("System.String"))

            For Each dr12 In ds12.Tables("Layering").Rows
                Dim dr_12 As DataRow = dt12.NewRow
                dr_12("Layering") = dr12.Item("Layering")
                dt12.Rows.Add(dr_12)
            Next

            With Layering
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"Layering"}
                .SourceDataTable = dt12
            End With


            ' The outcrop type values are read from the field named Outcrop type, which has a
            ' space in its name.
            OutcropType.Items.Clear()


            Dim cmd16 As OleDbCommand
            cmd16 = New System.Data.OleDb.OleDbCommand("qryOutcropType", cn)
            cmd16.CommandType = CommandType.StoredProcedure

            Dim da16 As OleDbDataAdapter
            da16 = New System.Data.OleDb.OleDbDataAdapter(cmd16)

            'Create the dataset
            Dim ds16 As New System.Data.DataSet
            Dim dr16 As System.Data.DataRow

            da16.Fill(ds16, "OutcropType")

            'create a datatable
            Dim dt16 As New DataTable

            dt16.Columns.Add("OutcropType", Type.GetType("System.String"))

            For Each dr16 In ds16.Tables("OutcropType").Rows
                Dim dr_16 As DataRow = dt16.NewRow
                dr_16("OutcropType") = dr16.Item("Outcrop type")
                dt16.Rows.Add(dr_16)
            Next

            With OutcropType
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"OutcropType"}
                .SourceDataTable = dt16
            End With


            ' The source field OutcropSizeShape is stored under the column name
            ' OutcropSizeandShape, which the combo receives.
            OutcropSizeandShape.Items.Clear()


            Dim cmd6 As OleDbCommand
            cmd6 = New System.Data.OleDb.OleDbCommand("qryOutcropSizeShape", cn)
            cmd6.CommandType = CommandType.StoredProcedure

            Dim da6 As OleDbDataAdapter
            da6 = New System.Data.OleDb.OleDbDataAdapter(cmd6)

            'Create the dataset
            Dim ds6 As New System.Data.DataSet
            Dim dr6 As System.Data.DataRow

            da6.Fill(ds6, "OutcropSizeandShape")

            'create a datatable
            Dim dt6 As New DataTable

            dt6.Columns.Add("OutcropSizeandShape", Type.GetType("System.String"))

            For Each dr6 In ds6.Tables("OutcropSizeandShape").Rows
                Dim dr_6 As DataRow = dt6.NewRow
                dr_6("OutcropSizeandShape") = dr6.Item("OutcropSizeShape")
                dt6.Rows.Add(dr_6)
            Next

            With OutcropSizeandShape
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"OutcropSizeandShape"}
                .SourceDataTable = dt6
            End With


            ' The source field is named Deform_Break, with an underscore, and that exact spelling
            ' must stay in the lookup below.
            DeformationBreakage.Items.Clear()


            Dim cmd9 As OleDbCommand
            cmd9 = New System.Data.OleDb.OleDbCommand("qryDeformationBreakage", cn)
            cmd9.CommandType = CommandType.StoredProcedure

            Dim da9 As OleDbDataAdapter
            da9 = New System.Data.OleDb.OleDbDataAdapter(cmd9)

            'Create the dataset
            Dim ds9 As New System.Data.DataSet
            Dim dr9 As System.Data.DataRow

            da9.Fill(ds9, "DeformationBreakage")

            'create a datatable
            Dim dt9 As New DataTable

            dt9.Columns.Add("DeformationBreakage", Type.GetType("System.String"))

            For Each dr9 In ds9.Tables("DeformationBreakage").Rows
                Dim dr_9 As DataRow = dt9.NewRow
                dr_9("DeformationBreakage") = dr9.Item("Deform_Break")
                dt9.Rows.Add(dr_9)
            Next

            With DeformationBreakage
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"DeformationBreakage"}
                .SourceDataTable = dt9
            End With


            ' The general structure terms are read through qryGenStructure from the field named
            ' General structures.
            GeneralStructureTerms.Items.Clear()


            Dim cmd11 As OleDbCommand
            cmd11 = New System.Data.OleDb.OleDbCommand("qryGenStructure", cn)
            cmd11.CommandType = CommandType.StoredProcedure

            Dim da11 As OleDbDataAdapter
            da11 = New System.Data.OleDb.OleDbDataAdapter(cmd11)

            'Create the dataset
            Dim ds11 As New System.Data.DataSet
            Dim dr11 As System.Data.DataRow

            da11.Fill(ds11, "GeneralStructureTerms")

            'create a datatable
            Dim dt11 As New DataTable

            dt11.Columns.Add("GeneralStructureTerms", Type.GetType("System.String"))

            For Each dr11 In ds11.Tables("GeneralStructureTerms").Rows
                Dim dr_11 As DataRow = dt11.NewRow
                dr_11("GeneralStructureTerms") = dr11.Item("General structures")
                dt11.Rows.Add(dr_11)
            Next

            With GeneralStructureTerms
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"GeneralStructureTerms"}
                .SourceDataTable = dt11
            End With


            ' Only the amount combo is cleared here, yet the one query below fills both
            ' post-deposition combos.
            PostDepositionProcessAmount.Items.Clear()

            Dim cmd13 As OleDbCommand
            cmd13 = New System.Data.OleDb.OleDbCommand("qryPostDepProc", cn)
            cmd13.CommandType = CommandType.StoredProcedure

            Dim da13 As OleDbDataAdapter
            da13 = New System.Data.OleDb.OleDbDataAdapter(cmd13)

            'Create the dataset
            Dim ds13 As New System.Data.DataSet
            Dim dr13 As System.Data.DataRow

            da13.Fill(ds13, "PostDepositionProcessAmount")

            'create a datatable
            Dim dt13 As New DataTable

            dt13.Columns.Add("PostDepositionProcessAmount", Type.GetType("System.String"))

            For Each dr13 In ds13.Tables("PostDepositionProcessAmount").Rows
                Dim dr_13 As DataRow = dt13.NewRow
                ' The source field PostDepositionProcess becomes the column
                ' PostDepositionProcessAmount, which both post-deposition combos refer to.
                dr_13("PostDepositionProcessAmount") = dr13.Item("PostDepositionProcess")
                dt13.Rows.Add(dr_13)
            Next

            With PostDepositionProcessAmount
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"PostDepositionProcessAmount"}
                .SourceDataTable = dt13
            End With

            ' The composition combo is bound to the amount combo's table object and column name,
            ' so the two show the same process list.
            With PostDepositionProcessComposition
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"PostDepositionProcessAmount"}
                .SourceDataTable = dt13
            End With


            ' The query's field is spelled CrystalsGrainsSizeShape, with an extra s, while the
            ' target column is CrystalGrainsSizeShape. Each name has to stay as written in its own
            ' place.
            CrystalGrainsSizeShape.Items.Clear()

            Dim cmd24 As OleDbCommand
            cmd24 = New System.Data.OleDb.OleDbCommand("qryCrysGrainsSizeShape", cn)
            cmd24.CommandType = CommandType.StoredProcedure

            Dim da24 As OleDbDataAdapter
            da24 = New System.Data.OleDb.OleDbDataAdapter(cmd24)

            'Create the dataset
            Dim ds24 As New System.Data.DataSet
            Dim dr24 As System.Data.DataRow

            da24.Fill(ds24, "CrystalGrainsSizeShape")

            'create a datatable
            Dim dt24 As New DataTable

            dt24.Columns.Add("CrystalGrainsSizeShape", Type.GetType("System.String"))

            For Each dr24 In ds24.Tables("CrystalGrainsSizeShape").Rows
                Dim dr_24 As DataRow = dt24.NewRow
                dr_24("CrystalGrainsSizeShape") = dr24.Item("CrystalsGrainsSizeShape")
                dt24.Rows.Add(dr_24)
            Next

            With CrystalGrainsSizeShape
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"CrystalGrainsSizeShape"}
                .SourceDataTable = dt24
            End With


            ' The voids list reads the single field Voids through qryVoids and stores it under the
            ' longer column name VoidsSizeandShape.
            VoidsSizeandShape.Items.Clear()

            Dim cmd25 As OleDbCommand
            cmd25 = New System.Data.OleDb.OleDbCommand("qryVoids", cn)
            cmd25.CommandType = CommandType.StoredProcedure

            Dim da25 As OleDbDataAdapter
            da25 = New System.Data.OleDb.OleDbDataAdapter(cmd25)

            'Create the dataset
            Dim ds25 As New System.Data.DataSet
            Dim dr25 As System.Data.DataRow

            da25.Fill(ds25, "VoidsSizeandShape")

            'create a datatable
            Dim dt25 As New DataTable

            dt25.Columns.Add("VoidsSizeandShape", Type.GetType("System.String"))

            For Each dr25 In ds25.Tables("VoidsSizeandShape").Rows
                Dim dr_25 As DataRow = dt25.NewRow
                dr_25("VoidsSizeandShape") = dr25.Item("Voids")
                dt25.Rows.Add(dr_25)
            Next

            With VoidsSizeandShape
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"VoidsSizeandShape"}
                .SourceDataTable = dt25
            End With


            ' The general texture terms come from the field GeneralTexture via qryGeneralTexture.
            GeneralTextureTerms.Items.Clear()


            Dim cmd5 As OleDbCommand
            cmd5 = New System.Data.OleDb.OleDbCommand("qryGeneralTexture", cn)
            cmd5.CommandType = CommandType.StoredProcedure

            Dim da5 As OleDbDataAdapter
            da5 = New System.Data.OleDb.OleDbDataAdapter(cmd5)

            'Create the dataset
            Dim ds5 As New System.Data.DataSet
            Dim dr5 As System.Data.DataRow

            da5.Fill(ds5, "GeneralTextureTerms")

            'create a datatable
            Dim dt5 As New DataTable

            dt5.Columns.Add("GeneralTextureTerms", Type.GetType("System.String"))

            For Each dr5 In ds5.Tables("GeneralTextureTerms").Rows
                Dim dr_5 As DataRow = dt5.NewRow
                dr_5("GeneralTextureTerms") = dr5.Item("GeneralTexture")
                dt5.Rows.Add(dr_5)
            Next

            With GeneralTextureTerms
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"GeneralTextureTerms"}
                .SourceDataTable = dt5
            End With


            ' The source field PiecesCrysClasts is stored under the column name
            ' PiecesCrystalsClasts, which the combo is told to display.
            PiecesCrystalsClasts.Items.Clear()


            Dim cmd26 As OleDbCommand
            cmd26 = New System.Data.OleDb.OleDbCommand("qryPieceCrysClast", cn)
            cmd26.CommandType = CommandType.StoredProcedure

            Dim da26 As OleDbDataAdapter
            da26 = New System.Data.OleDb.OleDbDataAdapter(cmd26)

            'Create the dataset
            Dim ds26 As New System.Data.DataSet
            Dim dr26 As System.Data.DataRow

            da26.Fill(ds26, "PiecesCrystalsClasts")

            'create a datatable
            Dim dt26 As New DataTable

            dt26.Columns.Add("PiecesCrystalsClasts", Type.GetType("System.String"))

            For Each dr26 In ds26.Tables("PiecesCrystalsClasts").Rows
                Dim dr_26 As DataRow = dt26.NewRow
                dr_26("PiecesCrystalsClasts") = dr26.Item("PiecesCrysClasts")
                dt26.Rows.Add(dr_26)
            Next

            With PiecesCrystalsClasts
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"PiecesCrystalsClasts"}
                .SourceDataTable = dt26
            End With

            ' The open space filling composition list reads the field OpenSpaceFilling and stores
            ' it under the combo's fuller name.
            OpenSpaceFillingComposition.Items.Clear()


            Dim cmd27 As OleDbCommand
            cmd27 = New System.Data.OleDb.OleDbCommand("qryOpenSpaceFilling", cn)
            cmd27.CommandType = CommandType.StoredProcedure

            Dim da27 As OleDbDataAdapter
            da27 = New System.Data.OleDb.OleDbDataAdapter(cmd27)

            'Create the dataset
            Dim ds27 As New System.Data.DataSet
            Dim dr27 As System.Data.DataRow

            da27.Fill(ds27, "OpenSpaceFillingComposition")

            'create a datatable
            Dim dt27 As New DataTable

            dt27.Columns.Add("OpenSpaceFillingComposition", Type.GetType("System.String"))

            For Each dr27 In ds27.Tables("OpenSpaceFillingComposition").Rows
                Dim dr_27 As DataRow = dt27.NewRow
                dr_27("OpenSpaceFillingComposition") = dr27.Item("OpenSpaceFilling")
                dt27.Rows.Add(dr_27)
            Next

            With OpenSpaceFillingComposition
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"OpenSpaceFillingComposition"}
                .SourceDataTable = dt27
            End With


            ' The general composition terms are the last list. They come from a field named with a
            ' space, General Composition.
            GeneralCompositionTerms.Items.Clear()


            Dim cmd28 As OleDbCommand
            cmd28 = New System.Data.OleDb.OleDbCommand("qryGeneralComp", cn)
            cmd28.CommandType = CommandType.StoredProcedure

            Dim da28 As OleDbDataAdapter
            da28 = New System.Data.OleDb.OleDbDataAdapter(cmd28)

            'Create the dataset
            Dim ds28 As New System.Data.DataSet
            Dim dr28 As System.Data.DataRow

            da28.Fill(ds28, "GeneralCompositionTerms")

            'create a datatable
            Dim dt28 As New DataTable

            dt28.Columns.Add("GeneralCompositionTerms", Type.GetType("System.String"))

            For Each dr28 In ds28.Tables("GeneralCompositionTerms").Rows
                Dim dr_28 As DataRow = dt28.NewRow
                dr_28("GeneralCompositionTerms") = dr28.Item("General Composition")
                dt28.Rows.Add(dr_28)
            Next

            With GeneralCompositionTerms
                .SelectedIndex = -1
                .LoadingType = MTGCComboBox.CaricamentoCombo.Manual
                .SourceDataString = New String(0) {"GeneralCompositionTerms"}
                .SourceDataTable = dt28
            End With


            ' This is the success path: the cursor returns to normal only after the last list has
            ' been bound.
            Cursor = Cursors.Default
        Catch ex As System.Exception
            ' On failure the cursor is restored before the message box appears, so the user is not
            ' left with a wait cursor while reading it.
            Cursor = Cursors.Default
            ' Only the exception's message text is shown. Because the exception is caught, the
            ' Load handler returns normally and the form opens with whatever lists were filled
            ' before the failure.
            MsgBox(ex.Message)
        End Try

    End Sub


End Class
