Imports System.Data.OleDb
Imports System.Drawing.Printing
Public Class frmGeoInfo

    Private WithEvents pd As PrintDocument
    ''' <summary>
    ''' Replaced by GetFormImage on each Print press and read by pd_PrintPage.
    ''' </summary>
    Private formImage As Bitmap

    ''' <summary>
    ''' Used by GetFormImage to copy the form's pixels, frame included, into formImage.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
                                               ByVal nXDest As Int32, _
                                               ByVal nYDest As Int32, _
                                               ByVal nWidth As Int32, _
                                               ByVal nHeight As Int32, _
                                               ByVal hdcSrc As IntPtr, _
                                               ByVal nXSrc As Int32, _
                                               ByVal nYSrc As Int32, _
                                               ByVal dwRop As Int32) As Int64

    ''' <summary>
    ''' The typed dataset is filled first because PopulateMapUnits, at the end, reads the reference
    ''' code from the text box bound to the current row. With no rows that text is empty and the
    ''' unit query runs with an empty code.
    ''' </summary>
    Private Sub frmGeoInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Load the Reference Geologic Information records, draw the separator lines,
        'fill the combo boxes and add tooltips to the controls on the form.
        '
        Me.QryRefGeoInfoTableAdapter.Fill(Me.GeoInfoDataSet1.qryRefGeoInfo)

        ' Mono drops the formattingEnabled flag the designer passes to each Binding, so an empty
        ' date can't be shown, and it validates every box on Close, where an empty number can't be
        ' written back. The form only shows records, so nothing is written back to the dataset.
        For Each objControl As Control In Me.Controls
            For Each objBinding As Binding In objControl.DataBindings
                objBinding.FormattingEnabled = True
                objBinding.DataSourceUpdateMode = DataSourceUpdateMode.Never
            Next
        Next

        Dim Line1 As New Label
        Dim Line2 As New Label
        Dim Line3 As New Label

        ' The three one pixel black labels mark off the header, the publication fields, the base
        ' map block and the conversion block. Their width is taken once here, so they don't follow
        ' later resizing.
        Line1.Location = New System.Drawing.Point(0, 30)
        Line1.Size = New System.Drawing.Size(Me.Width, 1)
        Line1.BorderStyle = BorderStyle.None
        Line1.BackColor = Color.Black
        Line1.Text = ""
        Me.Controls.Add(Line1)

        Line2.Location = New System.Drawing.Point(0, 280)
        Line2.Size = New System.Drawing.Size(Me.Width, 1)
        Line2.BorderStyle = BorderStyle.None
        Line2.BackColor = Color.Black
        Line2.Text = ""
        Me.Controls.Add(Line2)

        Line3.Location = New System.Drawing.Point(0, 455)
        Line3.Size = New System.Drawing.Size(Me.Width, 1)
        Line3.BorderStyle = BorderStyle.None
        Line3.BackColor = Color.Black
        Line3.Text = ""
        Me.Controls.Add(Line3)

        pd = New PrintDocument
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'OleDb connection to the Access database
        'Command object that runs the qryRefGeoInfo query
        'OleDbDataAdapter which fills the dataset from execution of the qryRefGeoInfo query
        'into a DataTable of Reference Geologic Information
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Dim oleConn As OleDbConnection
        ' Fill opens and closes the connection itself when it finds it closed, so it is never
        ' opened here and Dispose only releases it.
        Dim strConn As String = GetDorletorConnectionString()
        oleConn = New OleDbConnection(strConn)

        Dim oleCmd As New OleDb.OleDbCommand("qryRefGeoInfo", oleConn)
        ' The saved query is run by name.
        oleCmd.CommandType = CommandType.StoredProcedure
        Dim dtaRef As New OleDb.OleDbDataAdapter(oleCmd)
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'OleDbDataAdapter fills the dataset from execution of the query
        'which selects values into a table of references
        'DataSet Fill
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim dstRef As New DataSet
        dtaRef.Fill(dstRef, "RefID")

        Dim dtTableRef As DataTable
        dtTableRef = New DataTable
        dtTableRef.Columns.Add("ReferenceIDcode", Type.GetType("System.String"))
        dtTableRef.Columns.Add("PublicationTitle", Type.GetType("System.String"))
        dtTableRef.Columns.Add("FirstAuthor", Type.GetType("System.String"))
        dtTableRef.Columns.Add("PublicationDate", Type.GetType("System.String"))


        Dim oRow, newRow As DataRow
        ' Rows are copied into a table whose column names match SourceDataString. The combo picks
        ' columns by those names and exposes them as Col1 to Col4 in that order; Col1 is the
        ' reference code used by the Quick Find jump.
        For Each oRow In dstRef.Tables("RefID").Rows
            '
            '   For each row in the dataset table "RefID"
            '       create a new row,
            '       set the values of the new row columns
            '           from the corresponding fields in the oRow
            '       add the new row to the datatable dtTableRef
            newRow = dtTableRef.NewRow
            newRow("ReferenceIDcode") = oRow("Reference ID code")
            newRow("PublicationTitle") = oRow("Publication Title")
            newRow("FirstAuthor") = oRow("First Author")
            newRow("PublicationDate") = oRow("Publication Date")
            dtTableRef.Rows.Add(newRow)
        Next

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Populate the Combo box from a database query
        '
        cboRefID.SelectedIndex = -1
        cboRefID.Items.Clear()
        ' Start the Loading of the Combo from a datasource.
        cboRefID.LoadingType = MTGCComboBox.CaricamentoCombo.DataSource

        ' Declare the columns to be inserted of every record inserted.
        cboRefID.SourceDataString = New String() {"ReferenceIDcode", "PublicationTitle", "FirstAuthor", "PublicationDate"}

        ' Use the DataTable as Datasource.
        cboRefID.SourceDataTable = dtTableRef

        ' Done loading, close the connection to the database
        oleConn.Dispose()
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        ' Force the ToolTip text to be displayed whether or not the form is active.
        ToolTip1.ShowAlways = True

        ' Set up the delay for the ToolTip.
        ToolTip1.InitialDelay = 10
        '
        ToolTip1.SetToolTip(Me.cboMapUnits, "Map units associated with map.  Select one to see more detail.")
        ToolTip1.SetToolTip(Me.cmdClose, "Close form.")
        ToolTip1.SetToolTip(Me.cboRefID, "Select a map reference to go to without scrolling through all records.")
        ToolTip1.SetToolTip(Me.Reference_ID_codeTextBox, _
                            "Unique code for the reference publication, expressed as the  first 4 letters of the Last name and the first and middle Initials of the first author of the reference publication.")
        ToolTip1.SetToolTip(Me.HectantTextBox, "Area of state that the compilation work was divided into")

        ToolTip1.SetToolTip(Me.First_authorTextBox, _
                            "The last name and the first and middle initials of the first author of the reference publication.")
        ToolTip1.SetToolTip(Me.Other_authorsTextBox, _
                            "Last names and initials (no periods) of secondary authors--separated by semicolons.")
        ToolTip1.SetToolTip(Me.Publication_dateTextBox, _
                            "Year of the publication--if not published, used Unpub.")
        ToolTip1.SetToolTip(Me.Publication_titleTextBox, _
                            "Title and subtitle of the reference publication, separated by a colon.")
        ToolTip1.SetToolTip(Me.First_editorTextBox, _
                            "Last name and initials of the first editor of the larger publication.")
        ToolTip1.SetToolTip(Me.Larger_work_citationTextBox, _
                            "Title of the larger publication within which the reference article/publication is found.")
        ToolTip1.SetToolTip(Me.OriginatorTextBox, _
                            "Name of the organization or person that developed or published the information.")
        ToolTip1.SetToolTip(Me.Publication_placeTextBox, _
                            "City location of the originator (also country if outside of the US).")

        ToolTip1.SetToolTip(Me.Series_nameTextBox, _
                            "Title of the publication series or the journal name.")
        ToolTip1.SetToolTip(Me.Issue_identificationTextBox, _
                            "Series or volume no. (also pages, if applicable).")
        ToolTip1.SetToolTip(Me.Map_identifierTextBox, _
                            "Identifies the plate, sheet or figure number of the reference map, if more than one geologic map per publication.")

        ToolTip1.SetToolTip(Me.Geospatial_formatTextBox, _
                            "Type of reference (map, database, etc.).")

        ToolTip1.SetToolTip(Me.Reference_map_scaleTextBox, _
                            "Scale (expressed in inches to inches) of the published map.")

        ToolTip1.SetToolTip(Me.Reference_map_mediaTextBox, _
                            "Type of media used in making the original reference map.")
        ToolTip1.SetToolTip(Me.Reference_map_projectionTextBox, _
                            "Original coordinate system of the reference map.")

        ToolTip1.SetToolTip(Me.Base_map_nameTextBox, _
                            "Common name of the type of base map for the reference map.")
        ToolTip1.SetToolTip(Me.Base_map_scaleTextBox, _
                            "Scale (expressed in inches to inches) of the original base map of the published map.")
        ToolTip1.SetToolTip(Me.Base_map_dateTextBox, _
                            "Date that the base map was published/made.")
        ToolTip1.SetToolTip(Me.Base_map_mediaTextBox, _
                            "Type of media used in making for the original base map.")

        ToolTip1.SetToolTip(Me.North_bounding_coordinateTextBox, _
                            "Coordinate of the north limit of the reference map.")
        ToolTip1.SetToolTip(Me.East_bounding_coordinateTextBox, _
                            "Coordinate of the east limit of the reference map.")
        ToolTip1.SetToolTip(Me.South_bounding_coordinateTextBox, _
                            "Coordinate of the south limit of the reference map.")
        ToolTip1.SetToolTip(Me.West_bounding_coordinateTextBox, _
                            "Coordinate of the west limit of the reference map.")

        ToolTip1.SetToolTip(Me.Processing_methodTextBox, _
                            "Method of conversion of a non-digital product to a digital product.")
        ToolTip1.SetToolTip(Me.Processing_scaleTextBox, _
                            "Scale (expressed in inches to inches) at which the non-digital product was digitized or converted.")
        ToolTip1.SetToolTip(Me.Processing_dateDateTimePicker, _
                            "Approximate date that the conversion from non-digital to digital took place.")

        PopulateMapUnits()
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        '
        ' Close this form and return to the previous form
        '
        Me.Close()
    End Sub


    ''' <summary>
    ''' SelectedItem is Nothing when no row is chosen, and the record position is left alone then.
    ''' After the jump the Map Units combo lists the units of the reference now shown.
    ''' </summary>
    Private Sub cboRefID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRefID.SelectedIndexChanged
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' The Reference Geologic Information Form is being used as a reference to look up the Reference
        ' geologic information for a map unit.  On this form is a combo box that allows you to select
        ' a map reference id to go to without scrolling through all the records.

        '
        If Not IsNothing(cboRefID.SelectedItem) Then
            Dim strReference As String
            ' Col1 holds ReferenceIDcode, the first name in SourceDataString.
            strReference = cboRefID.SelectedItem.Col1
            ' Find returns -1 when no row has that code.
            QryRefGeoInfoBindingSource.Position = QryRefGeoInfoBindingSource.Find("Reference ID code", strReference)
            cboMapUnits.Text = ""
            PopulateMapUnits()
        End If
    End Sub

    Private Sub cboMapUnits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMapUnits.Click

    End Sub

    ''' <summary>
    ''' The units are reloaded from the code shown in Reference_ID_codeTextBox. These four
    ''' navigator buttons and the Quick Find jump call PopulateMapUnits; typing in the position box
    ''' does not. These handlers run before the navigator's own move, so PopulateMapUnits is
    ''' posted to run once the move has shown the new record.
    ''' </summary>
    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        With cboMapUnits
            'Clean up the form
            .Items.Clear()
            ' Clearing Text removes the previous unit's label from the edit box. Items are cleared
            ' again inside PopulateMapUnits.
            .Text = ""
            'Populate the Map Units Combo; resultset varies with the ReferenceID selected on the form 
            BeginInvoke(New MethodInvoker(AddressOf PopulateMapUnits))
        End With
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        With cboMapUnits
            'Clean up the form
            .Items.Clear()
            .Text = ""
            'Populate the Map Units Combo; resultset varies with the ReferenceID selected on the form 
            BeginInvoke(New MethodInvoker(AddressOf PopulateMapUnits))
        End With
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        With cboMapUnits
            'Clean up the form
            .Items.Clear()
            .Text = ""
            'Populate the Map Units Combo; resultset varies with the ReferenceID selected on the form 
            BeginInvoke(New MethodInvoker(AddressOf PopulateMapUnits))
        End With

    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        With cboMapUnits
            'Clean up the form
            .Items.Clear()
            .Text = ""
            'Populate the Map Units Combo; resultset varies with the ReferenceID selected on the form 
            BeginInvoke(New MethodInvoker(AddressOf PopulateMapUnits))
        End With
    End Sub

    Private Sub cboMapUnits_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMapUnits.SelectedIndexChanged
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Open the Data Display Form and set properties on the form depending on the
        ' MapUnit that is selected from this form.
        Dim strConn As String = GetDorletorConnectionString()
        Dim oleConn As New OleDbConnection(strConn)

        '''
        ''
        'The following code retrieves the MapSubUnit associated with a selected MapUnit.
        '
        Try
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'OleDb command object which holds the select statement
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Dim SQL As String = "SELECT tblMapSubUnit.MapSubunitName, tblMapSubUnit.MapSubunitModifier, " & _
                                "tblMapSubUnit.MapSubUnitPK " & _
                                "FROM tblMapSubUnit " & _
                                "WHERE tblMapSubUnit.MapUnitFK=?"


            ' OLE DB binds parameters by position to the ? markers, and the name given is ignored.
            ' Parameters must be added in the order of the markers.
            Dim oleCmd As New OleDb.OleDbCommand(SQL, oleConn)
            oleCmd.CommandType = CommandType.Text
            ' Col4 is MapUnitPK, carried as text, so it is converted back to a Long for the key
            ' comparison. A missing selection or a non-numeric value throws here and ends in the
            ' message box below, with no form opened.
            oleCmd.Parameters.AddWithValue("MapUnitFK", CLng(cboMapUnits.SelectedItem.Col4))


            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'OleDbDataAdapter fills the dataset from execution of the SELECT query
            'which selects values into a table of MapSubUnit's
            '
            Dim dtaMapUnit As New OleDb.OleDbDataAdapter(oleCmd)
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'DataSet Fill
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Dim dstMapUnit As New DataSet
            dtaMapUnit.Fill(dstMapUnit, "MapSubUnit")

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Open and initialize the Data Display Form
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Dim dataDisplayForm As New frmDataDisplay()
            dataDisplayForm.MdiParent = Me.ParentForm

            '
            ' Use the first row in the dataset table "MapSubUnit"
            '
            Dim oRowMapSubUnit As DataRow
            dataDisplayForm.MapUnitFK = cboMapUnits.SelectedItem.Col4
            ' Only the first sub unit is used. With no rows the sub unit properties are left unset
            ' and the display form still opens.
            For Each oRowMapSubUnit In dstMapUnit.Tables("MapSubUnit").Rows

                ' Set properties on the display form in preparation for showing the form
                '
                dataDisplayForm.MapSubUnitModifier = oRowMapSubUnit("MapSubunitModifier").ToString
                dataDisplayForm.MapSubUnitName = oRowMapSubUnit("MapSubunitName").ToString
                dataDisplayForm.MapSubUnitPK = oRowMapSubUnit("MapSubUnitPK")
                Exit For
            Next

            '
            ' Set properties for the display form
            dataDisplayForm.ReferenceIDcode = cboMapUnits.SelectedItem.Col3
            ' Col1 to Col3 follow the order of SourceDataString in PopulateMapUnits: label, name,
            ' reference code.
            dataDisplayForm.MapUnitLabel = cboMapUnits.SelectedItem.Col1
            dataDisplayForm.MapUnitName = cboMapUnits.SelectedItem.Col2
            dataDisplayForm.Show()
            dataDisplayForm.WindowState = FormWindowState.Maximized

            dstMapUnit.Dispose()

            '
            'Done populating form, close the connection to the database
            '''''''''''''''''''''''''''
            oleConn.Close()
            oleConn.Dispose()

        Catch exc As Exception
            MsgBox(exc.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills cboMapUnits with the units whose ReferenceIDcode equals the text in
    ''' Reference_ID_codeTextBox, sorted by label and then by name.
    ''' </summary>
    Private Sub PopulateMapUnits()
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' OleDbConnection object retains the database connection string
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        Dim oleConn As OleDbConnection
        Dim strConnect As String = GetDorletorConnectionString()
        oleConn = New OleDbConnection(strConnect)

        Dim strSQL As String
        strSQL = "SELECT tblMapUnit.MapUnitLabel, tblMapUnit.MapUnitName, tblMapUnit.MapUnitPK, " & _
                 "tblMapUnit.ReferenceIDcode " & _
                 "FROM(tblMapUnit)" & _
                 "WHERE (((tblMapUnit.ReferenceIDcode)=?)) ORDER BY " & _
                 "tblMapUnit.ReferenceIDcode, tblMapUnit.MapUnitLabel, tblMapUnit.MapUnitName;"

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Refresh the listbox
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        cboMapUnits.Items.Clear()

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'OleDb command object which holds the select statement
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim cmdMapUnit As New OleDb.OleDbCommand(strSQL, oleConn)
        cmdMapUnit.CommandType = CommandType.Text
        ' The single ? takes the current record's reference code as text.
        cmdMapUnit.Parameters.AddWithValue("ReferenceIDcode", Reference_ID_codeTextBox.Text)

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'OleDbDataAdapter fills the dataset from execution of the SELECT query
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim dtaMapUnit As New OleDb.OleDbDataAdapter(cmdMapUnit)

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'DataSet Fill
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim dstMapUnit As New DataSet
        ' As in Load, Fill opens and closes the connection on its own.
        dtaMapUnit.Fill(dstMapUnit, "RefID")

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Populate the Combo box from a database query
        '
        Dim dtTable As DataTable
        dtTable = New DataTable
        dtTable.Columns.Add("MapUnitLabel", Type.GetType("System.String"))
        dtTable.Columns.Add("MapUnitName", Type.GetType("System.String"))
        dtTable.Columns.Add("ReferenceIDcode", Type.GetType("System.String"))
        ' The key is kept as text for the combo. The designer's ColumnWidth of "75;250;50;0" gives
        ' this fourth column zero width, so it is carried but not shown.
        dtTable.Columns.Add("MapUnitPK", Type.GetType("System.String"))

        Dim oRow, newRow As DataRow

        ' Copied under the names listed in SourceDataString, so Col1 to Col4 map to label, name,
        ' reference code and key.
        For Each oRow In dstMapUnit.Tables("RefID").Rows
            '
            '   For each row in the dataset table "RefID"
            '       create a new row,
            '       set the values of the new row columns
            '           from the corresponding fields in the oRow
            '       add the new row to the datatable dtTable
            newRow = dtTable.NewRow
            newRow("MapUnitLabel") = oRow("MapUnitLabel")
            newRow("MapUnitName") = oRow("MapUnitName") 'MapUnitName
            newRow("ReferenceIDcode") = oRow("ReferenceIDcode")  'Reference ID code
            newRow("MapUnitPK") = oRow("MapUnitPK")
            dtTable.Rows.Add(newRow)
        Next

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Populate the Combo box from a database query
        '
        cboMapUnits.SelectedIndex = -1
        ' Start the Loading of the Combo from a datasource.
        cboMapUnits.LoadingType = MTGCComboBox.CaricamentoCombo.DataSource

        ' Declare the columns to be inserted of every record inserted.
        cboMapUnits.SourceDataString = New String() {"MapUnitLabel", "MapUnitName", "ReferenceIDcode", "MapUnitPK"}

        ' Use the DataTable as Datasource.
        cboMapUnits.SourceDataTable = dtTable

        ' Done loading, close the connection to the database
        oleConn.Dispose()
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    End Sub

    Private Sub pd_PrintPage(ByVal sender As Object, _
                         ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
                         Handles pd.PrintPage

        ' The page Graphics works in hundredths of an inch by default, so the image sits one inch
        ' in from the top and left. HasMorePages is left False, so exactly one page prints.
        e.Graphics.DrawImage(formImage, 100, 100)
    End Sub

    Private Sub btnPrintForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintForm.Click

        ' The image must be captured before Print, because pd_PrintPage draws whatever formImage
        ' holds at that moment.
        GetFormImage()
        ' The form is wider than it is tall (940 by 540 client area), so it is printed landscape.
        pd.DefaultPageSettings.Landscape = True
        pd.Print()
    End Sub

    Private Sub GetFormImage()
        ' The pixels are read from the form's window on screen, so the form should be visible and
        ' not covered when Print is pressed.
        Dim g As Graphics = Me.CreateGraphics()
        ' The bitmap is sized to the whole window, frame and title bar included, not just the
        ' client area. The previous press's bitmap is released first.
        If Not IsNothing(formImage) Then formImage.Dispose()
        formImage = New Bitmap(Me.Size.Width, Me.Size.Height, g)
        Dim mg As Graphics = Graphics.FromImage(formImage)
        ' Each GetHdc is paired with a ReleaseHdc below. A Graphics can't be drawn on while its
        ' device context is held.
        Dim dc1 As IntPtr = g.GetHdc()
        Dim dc2 As IntPtr = mg.GetHdc()

        ' Width minus client width covers both side borders, so half of it is one border. For a
        ' 956 by 578 form with a 940 by 540 client area, borderwidth is 16, borderheight 8,
        ' titlebarheight 38 and titlepos 30.
        Dim borderwidth As Integer = (Me.Width - Me.ClientRectangle.Width)
        Dim titlebarheight As Integer = Me.Height - Me.ClientRectangle.Height
        Dim borderheight As Integer = (borderwidth \ 2)
        Dim titlepos As Integer = titlebarheight - borderheight

        ' The source origin is moved up and left by one border and the title bar, so the frame is
        ' copied into the bitmap too. In the example the copy starts at (-8, -30) and spans 956 by
        ' 578 pixels.
        BitBlt(dc2, 0, 0, ClientRectangle.Width + borderwidth, _
               ClientRectangle.Height + titlebarheight, dc1, _
               -borderheight, -titlepos, 13369376)
        g.ReleaseHdc(dc1)
        mg.ReleaseHdc(dc2)
        g.Dispose()
        mg.Dispose()
    End Sub
End Class
