''' <summary>
''' Shows the stored detail for one map unit, and on demand for one of its subunits, read from an
''' OleDb database whose connection string comes from GetDorletorConnectionString. The caller sets
''' the map unit properties before the form loads. The Load handler then copies the label, reference
''' code and name into text boxes. It fills the age, thickness, environment, stratigraphic and
''' subunit list views with rows keyed by MapUnitFK, and loads the subunit combo. Choosing a subunit
''' in that combo runs the second handler, which reads four more tables keyed by that subunit into
''' the colour, lithology, hand-sample texture and outcrop list views.
''' </summary>
Public Class frmDataDisplay

    ''' <summary>
    ''' Key of the map unit. The Load handler appends it as a number to every WHERE clause, so a
    ''' value left at zero matches only rows whose MapUnitFK is 0.
    ''' </summary>
    Private m_MapUnitFK As Long
    Private m_MapSubUnitPK As Long
    Private m_ReferenceIDcode As String
    Private m_MapUnitLabel As String
    Private m_MapUnitName As String
    Private m_MapSubUnitModifier As String
    Private m_MapSubUnitName As String

    ''' <summary>
    ''' Nothing shown on this form reads this property.
    ''' </summary>
    Public Property MapSubUnitPK() As Long
        Get
            Return m_MapSubUnitPK
        End Get
        Set(ByVal value As Long)
            m_MapSubUnitPK = value
        End Set
    End Property

    ''' <summary>
    ''' Read only by the Load handler, so it must be set before the form is first shown. Changing it
    ''' later does not refresh any list.
    ''' </summary>
    Public Property MapUnitFK() As Long
        Get
            Return m_MapUnitFK
        End Get
        Set(ByVal Value As Long)
            m_MapUnitFK = Value
        End Set
    End Property

    ''' <summary>
    ''' Copied into txtRefID on load and used in no query.
    ''' </summary>
    Public Property ReferenceIDcode() As String
        Get
            Return m_ReferenceIDcode
        End Get
        Set(ByVal Value As String)
            m_ReferenceIDcode = Value
        End Set
    End Property

    Public Property MapSubUnitModifier() As String
        Get
            Return m_MapSubUnitModifier
        End Get
        Set(ByVal Value As String)
            m_MapSubUnitModifier = Value
        End Set
    End Property

    Public Property MapSubUnitName() As String
        Get
            Return m_MapSubUnitName
        End Get
        Set(ByVal Value As String)
            m_MapSubUnitName = Value
        End Set
    End Property

    Public Property MapUnitName() As String
        Get
            Return m_MapUnitName
        End Get
        Set(ByVal Value As String)
            m_MapUnitName = Value
        End Set
    End Property



    ''' <summary>
    ''' Copied into txtMapUnitLbl on load. Like MapUnitName, it is display-only and is not checked
    ''' against the database.
    ''' </summary>
    Public Property MapUnitLabel() As String
        Get
            Return m_MapUnitLabel
        End Get
        Set(ByVal Value As String)
            m_MapUnitLabel = Value
        End Set
    End Property

    ''' <summary>
    ''' Fills the map unit view in a fixed order on one connection: text boxes first, then five
    ''' reader queries, then an adapter query that feeds the subunit combo. A failure at any step
    ''' shows its message, and every list filled before that step keeps its rows.
    ''' </summary>
    Private Sub frmDataDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read once per load. Every command below shares the single connection built from it.
        Dim m_DOGAMICNX As String = GetDorletorConnectionString()
        Me.Cursor = Cursors.WaitCursor
        Dim oSQLcmd As OleDb.OleDbCommand
        Dim oSQLcmd2 As OleDb.OleDbCommand
        Dim oSQLcmd3 As OleDb.OleDbCommand
        Dim oSQLcmd4 As OleDb.OleDbCommand
        Dim oSQLcmd5 As OleDb.OleDbCommand
        Dim oSQLcmd6 As OleDb.OleDbCommand
        Dim oSQLdr As OleDb.OleDbDataReader
        Dim oSQLdr2 As OleDb.OleDbDataReader
        Dim oSQLdr4 As OleDb.OleDbDataReader
        Dim oSQLdr5 As OleDb.OleDbDataReader
        Dim oSQLdr6 As OleDb.OleDbDataReader
        Dim sSQL As String
        Dim oSQLdpt As OleDb.OleDbDataAdapter

        Dim ds As DataSet

        Dim oSQLconn As OleDb.OleDbConnection
        Dim olvItem As ListViewItem
        Dim olvItem2 As ListViewItem
        Dim olvItem3 As ListViewItem
        Dim olvItem4 As ListViewItem
        Dim olvItem5 As ListViewItem
        Dim rw As DataRow
        Dim fndRow As DataRow

        Dim myDatatable As DataTable

        ' The same connection serves every query below. It is closed in the Finally block.
        oSQLconn = New OleDb.OleDbConnection(m_DOGAMICNX)
        ' The text boxes are set before any database work, so they show the caller's values even
        ' when a query fails.
        Try
            Me.txtMapUnitLbl.Text = Me.MapUnitLabel
            Me.txtRefID.Text = Me.ReferenceIDcode
            Me.txtMapUnitName.Text = Me.MapUnitName
            ' Each list is cleared just before its own query, so a failure in an earlier query
            ' leaves the later lists untouched.
            lsvStratAge.Items.Clear()

            'Get a list view of the the Age and Stratigraphy Tab
            sSQL = "select * from tblAge where MapUnitFK = " & Me.MapUnitFK

            ' Opened once here and left open for all six queries. The Finally block closes it
            ' whether or not a query throws.
            oSQLconn.Open()

            oSQLcmd = New OleDb.OleDbCommand(sSQL, oSQLconn)
            oSQLcmd.CommandType = CommandType.Text

            ' Each reader is closed before the next command runs. An ADO.NET connection stays busy
            ' while a reader on it is open, so a second ExecuteReader would fail.
            oSQLdr = oSQLcmd.ExecuteReader

            While oSQLdr.Read

                ' The first value becomes the item text in the first column, and each SubItems.Add
                ' fills the next column, so the order of these calls must match the column order
                ' of lsvStratAge. ToString turns a null field (DBNull) into an empty cell.
                olvItem = New ListViewItem(oSQLdr.Item("AgeInfoPK").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("MapUnitFK").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("MinimumStratAge").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("MaximumStratAge").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("QueriedMinStrat").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("QueriedMaxStrat").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("StratAgeRelation").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("AgeCertainty").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("RadioAgePrefix").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("RadiometricAge").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("RadiometricAgeError").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("RadiometricAgeType").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("RemMagnetPolarity").ToString)
                olvItem.SubItems.Add(oSQLdr.Item("MagnetStratUnit").ToString)

                lsvStratAge.Items.Add(olvItem)

            End While
            ' Closed here so the connection is free for the thickness query.
            oSQLdr.Close()

            lsvThickness.Items.Clear()
            'Get the Thickness Info to a list view on the Age and Stratigraphy Tab

            sSQL = "select * from tblThickness where MapUnitFK = " & Me.MapUnitFK

            oSQLcmd4 = New OleDb.OleDbCommand(sSQL, oSQLconn)
            oSQLcmd4.CommandType = CommandType.Text

            ' Same pattern as the age list: one item per tblThickness row for this unit, key
            ' first. No matching rows leaves the list empty.
            oSQLdr4 = oSQLcmd4.ExecuteReader

            While oSQLdr4.Read

                olvItem2 = New ListViewItem(oSQLdr4.Item("ThicknessInfoPK").ToString)
                olvItem2.SubItems.Add(oSQLdr4.Item("MapUnitFK").ToString)
                ' Maximum is added before minimum here, the reverse of the age list, so the
                ' thickness column headings must follow this order.
                olvItem2.SubItems.Add(oSQLdr4.Item("MaximumThickness").ToString)
                olvItem2.SubItems.Add(oSQLdr4.Item("MinimumThickness").ToString)
                olvItem2.SubItems.Add(oSQLdr4.Item("TypicalThickness").ToString)

                lsvThickness.Items.Add(olvItem2)

            End While
            oSQLdr4.Close()

            'Populate the Environment Info on the Age and Stratigraphy Tab
            lsvEnviron.Items.Clear()
            sSQL = "select * from tblEnvironment where MapUnitFK = " & Me.MapUnitFK

            oSQLcmd2 = New OleDb.OleDbCommand(sSQL, oSQLconn)

            oSQLcmd2.CommandType = CommandType.Text

            ' One environment item per row, with the same key-first layout and null-to-empty
            ' conversion as the lists above.
            oSQLdr2 = oSQLcmd2.ExecuteReader

            While oSQLdr2.Read

                olvItem3 = New ListViewItem(oSQLdr2.Item("EnvironmentInfoPK").ToString)
                olvItem3.SubItems.Add(oSQLdr2.Item("MapUnitFK").ToString)
                olvItem3.SubItems.Add(oSQLdr2.Item("GeneticOrigin").ToString)
                olvItem3.SubItems.Add(oSQLdr2.Item("Paleogeomorphology").ToString)
                olvItem3.SubItems.Add(oSQLdr2.Item("Geochemistry").ToString)
                olvItem3.SubItems.Add(oSQLdr2.Item("Petrography").ToString)
                olvItem3.SubItems.Add(oSQLdr2.Item("Paleontology").ToString)

                lsvEnviron.Items.Add(olvItem3)

            End While
            oSQLdr2.Close()

            'Puplate the stratigraphic info on the Age and Stratigraphy Tab

            lsvStratigraphic.Items.Clear()
            sSQL = "select * from tblStratigraphic where MapUnitFK = " & Me.MapUnitFK

            oSQLcmd5 = New OleDb.OleDbCommand(sSQL, oSQLconn)

            oSQLcmd5.CommandType = CommandType.Text

            ' Stratigraphic rows are read by field name from select *, so the field names Group
            ' and Member must exist in tblStratigraphic exactly as written.
            oSQLdr5 = oSQLcmd5.ExecuteReader

            While oSQLdr5.Read

                olvItem4 = New ListViewItem(oSQLdr5.Item("StratigraphicInfoPK").ToString)
                olvItem4.SubItems.Add(oSQLdr5.Item("MapUnitFK").ToString)
                olvItem4.SubItems.Add(oSQLdr5.Item("Terrane").ToString)
                olvItem4.SubItems.Add(oSQLdr5.Item("Group").ToString)
                olvItem4.SubItems.Add(oSQLdr5.Item("Formation").ToString)
                olvItem4.SubItems.Add(oSQLdr5.Item("Member").ToString)

                lsvStratigraphic.Items.Add(olvItem4)

            End While
            oSQLdr5.Close()

            'Populate the Map Sub Units
            lsvMapSubUnits.Items.Clear()
            sSQL = "select * from tblMapSubUnit where MapUnitFK = " & Me.MapUnitFK

            oSQLcmd6 = New OleDb.OleDbCommand(sSQL, oSQLconn)

            oSQLcmd6.CommandType = CommandType.Text

            ' These rows come from the same table and key as the combo query below, so the list
            ' and the combo show the same subunits. The list uses the database's own order, and
            ' the combo is ordered by MapSubUnitPK.
            oSQLdr6 = oSQLcmd6.ExecuteReader

            While oSQLdr6.Read

                olvItem5 = New ListViewItem(oSQLdr6.Item("MapSubUnitPK").ToString)
                olvItem5.SubItems.Add(oSQLdr6.Item("MapUnitFK").ToString)
                olvItem5.SubItems.Add(oSQLdr6.Item("MapSubunitName").ToString)
                olvItem5.SubItems.Add(oSQLdr6.Item("MapSubunitModifier").ToString)
                olvItem5.SubItems.Add(oSQLdr6.Item("MapSubunitRelAbund").ToString)
                olvItem5.SubItems.Add(oSQLdr6.Item("MapSubunitThickness").ToString)

                lsvMapSubUnits.Items.Add(olvItem5)

            End While
            oSQLdr6.Close()

            'Get the map subunits all set Map Subunit in the Describe Map Subunits tab
            sSQL = "SELECT tblMapSubUnit.MapSubunitName, tblMapSubUnit.MapSubunitModifier, " _
            & "tblMapSubUnit.MapSubUnitPK FROM tblMapSubUnit " _
            & "WHERE (((tblMapSubUnit.MapUnitFK)=" & Me.MapUnitFK & ")) " _
            & "ORDER BY tblMapSubUnit.MapSubUnitPK"

            'The command object
            oSQLcmd3 = New OleDb.OleDbCommand(sSQL, oSQLconn)

            ' This query selects only the three fields the combo needs and sorts by key. For
            ' example, subunits with keys 12, 7 and 9 reach the combo as 7, 9, 12.
            oSQLcmd3.CommandType = CommandType.Text

            'The data adapter
            oSQLdpt = New OleDb.OleDbDataAdapter(oSQLcmd3)

            'The dataset...
            ds = New DataSet()

            Me.Cursor = Cursors.WaitCursor
            'And fill it
            oSQLdpt.Fill(ds, "RefID")

            ' The adapter fills table RefID on the connection that is already open. Its rows are
            ' then copied into a fresh table whose three columns are all String, so a key of 7 is
            ' stored as the text "7" and a null name or modifier is copied across as DBNull.
            myDatatable = New DataTable()
            myDatatable.Columns.Add("MapSubunitName", Type.GetType("System.String"))
            myDatatable.Columns.Add("MapSubunitModifier", Type.GetType("System.String"))
            myDatatable.Columns.Add("MapSubUnitPK", Type.GetType("System.String"))

            'Cycle in the original datatable
            For Each rw In ds.Tables.Item("RefID").Rows

                'Here you set the name of the table wherein you are copying the row: 
                fndRow = myDatatable.NewRow()

                'Here you specify the columns wherein you are copying the data:
                fndRow.Item("MapSubunitName") = rw.Item("MapSubunitName")
                fndRow.Item("MapSubunitModifier") = rw.Item("MapSubunitModifier")
                fndRow.Item("MapSubUnitPK") = rw.Item("MapSubUnitPK")
                ' Rows are added in the sorted order of the query, which is the order the combo
                ' receives.
                myDatatable.Rows.Add(fndRow)

            Next

            ' Clearing the selection and the items before rebinding drops whatever the combo held.
            ' If this raises SelectedIndexChanged, that handler finds no selected item and runs no
            ' query.
            cboSubUnit.SelectedIndex = -1
            cboSubUnit.Items.Clear()
            ' The loading mode is set before SourceDataString and SourceDataTable. The names in
            ' SourceDataString must match the columns just added to myDatatable.
            cboSubUnit.LoadingType = MTGCComboBox.CaricamentoCombo.ComboPieno
            'Setting the souce of the data
            cboSubUnit.SourceDataString = New String() {"MapSubunitName", "MapSubunitModifier", "MapSubUnitPK"}
            ' The copied table is assigned last, handing the combo its rows in key order.
            cboSubUnit.SourceDataTable = myDatatable

            ' The tooltip appears after 10 milliseconds, and it shows even while the form is not
            ' the active window.
            ToolTip1.ShowAlways = True
            ToolTip1.InitialDelay = 10
            ToolTip1.SetToolTip(cboSubUnit, "Select map subunit to display detail below.")

            ' Reached only when every step succeeded. The Catch block resets the cursor on the
            ' failure path.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Any failure, from opening the connection to binding the combo, ends in a message box
            ' and does not leave the Load handler as an exception.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            ' Runs on both paths, and the connection is not used again after Dispose.
            oSQLconn.Close()
            oSQLconn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Closing the form does not reset the map unit properties.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads the four subunit list views whenever the combo selection changes. It uses a
    ''' connection of its own that exists only for this call.
    ''' </summary>
    Private Sub cboSubUnit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSubUnit.SelectedIndexChanged
        Dim m_DOGAMICNX As String = GetDorletorConnectionString()
        Dim sSQL As String
        Dim oSQLcmd2 As OleDb.OleDbCommand
        Dim oSQLdr2 As OleDb.OleDbDataReader
        Dim olvItem2 As ListViewItem
        Dim oSQLcmd3 As OleDb.OleDbCommand
        Dim oSQLdr3 As OleDb.OleDbDataReader
        Dim olvItem3 As ListViewItem
        Dim sqlCmd4 As OleDb.OleDbCommand
        Dim sqlDtr4 As OleDb.OleDbDataReader
        Dim olvItem4 As ListViewItem
        Dim sqlCmd5 As OleDb.OleDbCommand
        Dim sqlDtr5 As OleDb.OleDbDataReader
        Dim olvItem5 As ListViewItem
        Dim oSQLconn As OleDb.OleDbConnection
        ' Created before the Try so that the Finally block can close it even when no item is
        ' selected and it was never opened.
        oSQLconn = New OleDb.OleDbConnection(m_DOGAMICNX)
        Try
            'get the list view of subunits only
            If Not (IsNothing(cboSubUnit.SelectedItem)) Then
                ' The wait cursor is set only when there is a selection. With no selection the
                ' lists keep their previous contents and the cursor is reset.
                Me.Cursor = Cursors.WaitCursor
                ' Only the modifier and the key are copied out. The subunit name is not written to
                ' any text box here.
                Me.txtSubUnitModifier.Text = cboSubUnit.SelectedItem.Col2
                ' The hidden txtSubUnitPK carries the key into every query below. If it is empty
                ' or not a number, CLng throws and the message box is shown once lsvColors is
                ' cleared, before any other list is.
                Me.txtSubUnitPK.Text = cboSubUnit.SelectedItem.Col3
                'Populate the lsvColor listview
                lsvColors.Items.Clear()
                'SQL for the Fresh and Weathered Colors for Map Subunits
                sSQL = "SELECT tblMapSubUnitColors.MapSubUnitColorPK, tblMapSubUnitColors.MapSubUnitFK, " _
                    & "tblMapSubUnitColors.FreshColorKeyword, tblMapSubUnitColors.FreshColorModifier, tblMapSubUnitColors.WeatheredColorKey, " _
                    & "tblMapSubUnitColors.WeatheredColorModifier FROM tblMapSubUnitColors WHERE tblMapSubUnitColors.MapSubUnitFK=" & CLng(Me.txtSubUnitPK.Text)

                ' Opened after the first SQL string is built, so a key that CLng rejects fails
                ' before any connection is opened.
                oSQLconn.Open()

                oSQLcmd2 = New OleDb.OleDbCommand(sSQL, oSQLconn)
                oSQLcmd2.CommandType = CommandType.Text

                ' As in the Load handler, each reader is closed before the next ExecuteReader on
                ' this connection.
                oSQLdr2 = oSQLcmd2.ExecuteReader

                While oSQLdr2.Read

                    ' The column order is colour key, subunit key, fresh colour and its modifier,
                    ' then weathered colour and its modifier. lsvColors must use the same order.
                    olvItem2 = New ListViewItem(oSQLdr2.Item("MapSubUnitColorPK").ToString)
                    olvItem2.SubItems.Add(oSQLdr2.Item("MapSubUnitFK").ToString)
                    olvItem2.SubItems.Add(oSQLdr2.Item("FreshColorKeyword").ToString)
                    olvItem2.SubItems.Add(oSQLdr2.Item("FreshColorModifier").ToString)
                    olvItem2.SubItems.Add(oSQLdr2.Item("WeatheredColorKey").ToString)
                    olvItem2.SubItems.Add(oSQLdr2.Item("WeatheredColorModifier").ToString)
                    lsvColors.Items.Add(olvItem2)

                End While
                oSQLdr2.Close()

                'Populate the lsvSULithology listview
                lsvSULithology.Items.Clear()
                ' CLng is applied again for each query, so all four queries use the same parsed
                ' key. A value such as "7" becomes 7, and the clause reads MapSubUnitFK=7.
                sSQL = "SELECT tblMapSubUnitLithologyMineralComp.MapSubUnitLithologyMineralCompPK, " _
                    & "tblMapSubUnitLithologyMineralComp.MapSubUnitFK, tblMapSubUnitLithologyMineralComp.PiecesCrystalsClasts, " _
                    & "tblMapSubUnitLithologyMineralComp.PiecesCrystalsClastsModifier,tblMapSubUnitLithologyMineralComp.OpenSpaceFillingComposition, " _
                    & "tblMapSubUnitLithologyMineralComp.OpenSpaceFillingCompModifier, tblMapSubUnitLithologyMineralComp.PostDepositionProcessComposition, " _
                    & "tblMapSubUnitLithologyMineralComp.PostDepositionProcessModifier,tblMapSubUnitLithologyMineralComp.GeneralCompositionTerms, " _
                    & "tblMapSubUnitLithologyMineralComp.GeneralCompModifier FROM tblMapSubUnitLithologyMineralComp " _
                    & "WHERE (((tblMapSubUnitLithologyMineralComp.MapSubUnitFK)=" & CLng(Me.txtSubUnitPK.Text) & "))"

                'SQL for Lithology or Mineral Composition

                oSQLcmd3 = New OleDb.OleDbCommand(sSQL, oSQLconn)

                oSQLcmd3.CommandType = CommandType.Text

                oSQLdr3 = oSQLcmd3.ExecuteReader

                While oSQLdr3.Read

                    olvItem3 = New ListViewItem(oSQLdr3.Item("MapSubUnitLithologyMineralCompPK").ToString)
                    olvItem3.SubItems.Add(oSQLdr3.Item("MapSubUnitFK").ToString)
                    olvItem3.SubItems.Add(oSQLdr3.Item("PiecesCrystalsClasts").ToString)
                    olvItem3.SubItems.Add(oSQLdr3.Item("PiecesCrystalsClastsModifier").ToString)
                    olvItem3.SubItems.Add(oSQLdr3.Item("OpenSpaceFillingComposition").ToString)
                    olvItem3.SubItems.Add(oSQLdr3.Item("OpenSpaceFillingCompModifier").ToString)
                    olvItem3.SubItems.Add(oSQLdr3.Item("PostDepositionProcessComposition").ToString)
                    olvItem3.SubItems.Add(oSQLdr3.Item("PostDepositionProcessModifier").ToString)
                    olvItem3.SubItems.Add(oSQLdr3.Item("GeneralCompositionTerms").ToString)
                    olvItem3.SubItems.Add(oSQLdr3.Item("GeneralCompModifier").ToString)
                    lsvSULithology.Items.Add(olvItem3)

                End While
                ' Closed before sqlCmd4 opens the next reader.
                oSQLdr3.Close()
                'populate the lsvHSText listview

                lsvHSText.Items.Clear()
                sSQL = "SELECT tblMapSubUnitHandSampleTexture.MapSubUnitHandSampleTexturePK, " _
                    & "tblMapSubUnitHandSampleTexture.MapSubUnitFK, tblMapSubUnitHandSampleTexture.PostDepositionProcessAmount, " _
                    & "tblMapSubUnitHandSampleTexture.PostDepositionProcessModifier,tblMapSubUnitHandSampleTexture.CrystalGrainsSizeShape, " _
                    & "tblMapSubUnitHandSampleTexture.CrystalGrainsSizeShapeModifier, tblMapSubUnitHandSampleTexture.VoidsSizeandShape, " _
                    & "tblMapSubUnitHandSampleTexture.VoidsSizeandShapeModifier,tblMapSubUnitHandSampleTexture.GeneralTextureTerms, " _
                    & "tblMapSubUnitHandSampleTexture.GeneralTextureTermsModifier FROM tblMapSubUnitHandSampleTexture " _
                    & "WHERE (((tblMapSubUnitHandSampleTexture.MapSubUnitFK)=" & CLng(Me.txtSubUnitPK.Text) & "))"

                sqlCmd4 = New OleDb.OleDbCommand(sSQL, oSQLconn)
                sqlCmd4.CommandType = CommandType.Text

                ' Hand-sample texture rows, ten fields each, go into lsvHSText in the order listed
                ' in the SELECT.
                sqlDtr4 = sqlCmd4.ExecuteReader
                While sqlDtr4.Read

                    olvItem4 = New ListViewItem(sqlDtr4.Item("MapSubUnitHandSampleTexturePK").ToString)
                    olvItem4.SubItems.Add(sqlDtr4.Item("MapSubUnitFK").ToString)
                    olvItem4.SubItems.Add(sqlDtr4.Item("PostDepositionProcessAmount").ToString)
                    olvItem4.SubItems.Add(sqlDtr4.Item("PostDepositionProcessModifier").ToString)
                    olvItem4.SubItems.Add(sqlDtr4.Item("CrystalGrainsSizeShape").ToString)
                    olvItem4.SubItems.Add(sqlDtr4.Item("CrystalGrainsSizeShapeModifier").ToString)
                    olvItem4.SubItems.Add(sqlDtr4.Item("VoidsSizeandShape").ToString)
                    olvItem4.SubItems.Add(sqlDtr4.Item("VoidsSizeandShapeModifier").ToString)
                    olvItem4.SubItems.Add(sqlDtr4.Item("GeneralTextureTerms").ToString)
                    olvItem4.SubItems.Add(sqlDtr4.Item("GeneralTextureTermsModifier").ToString)
                    lsvHSText.Items.Add(olvItem4)
                End While
                sqlDtr4.Close()

                'populate the lsvOutcrop listview
                lsvOutcrop.Items.Clear()
                ' One field name contains a space, so the SQL wraps it in square brackets. The
                ' reader below looks it up by its bare name.
                sSQL = "SELECT tblMapSubUnitOutcropMajorStuctures.MapSubUnitOutcropMajorStucturesPK, " _
                    & "tblMapSubUnitOutcropMajorStuctures.MapSubUnitFK, tblMapSubUnitOutcropMajorStuctures.Layering, " _
                    & "tblMapSubUnitOutcropMajorStuctures.LayeringModifier,tblMapSubUnitOutcropMajorStuctures.OutcropType, " _
                    & "tblMapSubUnitOutcropMajorStuctures.OutcropSizeandShape, tblMapSubUnitOutcropMajorStuctures.OutcropModifier, " _
                    & "tblMapSubUnitOutcropMajorStuctures.DeformationBreakage, tblMapSubUnitOutcropMajorStuctures.DeformationModifier," _
                    & "tblMapSubUnitOutcropMajorStuctures.GeneralStructureTerms, tblMapSubUnitOutcropMajorStuctures.[General StructureModifier]" _
                    & " FROM tblMapSubUnitOutcropMajorStuctures WHERE (((tblMapSubUnitOutcropMajorStuctures.MapSubUnitFK)=" _
                    & CLng(Me.txtSubUnitPK.Text) & "))"

                sqlCmd5 = New OleDb.OleDbCommand(sSQL, oSQLconn)
                sqlCmd5.CommandType = CommandType.Text

                sqlDtr5 = sqlCmd5.ExecuteReader

                While sqlDtr5.Read

                    olvItem5 = New ListViewItem(sqlDtr5.Item("MapSubUnitOutcropMajorStucturesPK").ToString)
                    olvItem5.SubItems.Add(sqlDtr5.Item("MapSubUnitFK").ToString)
                    olvItem5.SubItems.Add(sqlDtr5.Item("Layering").ToString)
                    olvItem5.SubItems.Add(sqlDtr5.Item("LayeringModifier").ToString)
                    olvItem5.SubItems.Add(sqlDtr5.Item("OutcropType").ToString)
                    olvItem5.SubItems.Add(sqlDtr5.Item("OutcropSizeandShape").ToString)
                    olvItem5.SubItems.Add(sqlDtr5.Item("OutcropModifier").ToString)
                    olvItem5.SubItems.Add(sqlDtr5.Item("DeformationBreakage").ToString)
                    olvItem5.SubItems.Add(sqlDtr5.Item("DeformationModifier").ToString)
                    olvItem5.SubItems.Add(sqlDtr5.Item("GeneralStructureTerms").ToString)
                    ' The reader's column name is the field name without the brackets used in the
                    ' SQL text.
                    olvItem5.SubItems.Add(sqlDtr5.Item("General StructureModifier").ToString)
                    lsvOutcrop.Items.Add(olvItem5)
                End While
                sqlDtr5.Close()


            End If
            ' Reset inside the Try for the normal path, including the case where nothing was
            ' selected.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' A failed query leaves the lists filled before it in place and shows the message.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            ' Close is harmless on a connection that was never opened, which is the case when no
            ' item was selected.
            oSQLconn.Close()
            oSQLconn.Dispose()
        End Try
    End Sub

End Class
