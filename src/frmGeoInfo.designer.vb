<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGeoInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Reference_ID_codeLabel As System.Windows.Forms.Label
        Dim First_authorLabel As System.Windows.Forms.Label
        Dim HectantLabel As System.Windows.Forms.Label
        Dim Other_authorsLabel As System.Windows.Forms.Label
        Dim Publication_dateLabel As System.Windows.Forms.Label
        Dim Publication_titleLabel As System.Windows.Forms.Label
        Dim First_editorLabel As System.Windows.Forms.Label
        Dim Larger_work_citationLabel As System.Windows.Forms.Label
        Dim Publication_placeLabel As System.Windows.Forms.Label
        Dim OriginatorLabel As System.Windows.Forms.Label
        Dim Series_nameLabel As System.Windows.Forms.Label
        Dim Issue_identificationLabel As System.Windows.Forms.Label
        Dim Map_identifierLabel As System.Windows.Forms.Label
        Dim Geospatial_formatLabel As System.Windows.Forms.Label
        Dim Processing_methodLabel As System.Windows.Forms.Label
        Dim Processing_scaleLabel As System.Windows.Forms.Label
        Dim Processing_dateLabel As System.Windows.Forms.Label
        Dim Reference_map_scaleLabel As System.Windows.Forms.Label
        Dim Reference_map_mediaLabel As System.Windows.Forms.Label
        Dim Reference_map_projectionLabel As System.Windows.Forms.Label
        Dim Base_map_nameLabel As System.Windows.Forms.Label
        Dim Base_map_scaleLabel As System.Windows.Forms.Label
        Dim Base_map_dateLabel As System.Windows.Forms.Label
        Dim Base_map_mediaLabel As System.Windows.Forms.Label
        Dim North_bounding_coordinateLabel As System.Windows.Forms.Label
        Dim South_bounding_coordinateLabel As System.Windows.Forms.Label
        Dim East_bounding_coordinateLabel As System.Windows.Forms.Label
        Dim West_bounding_coordinateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGeoInfo))
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.QryRefGeoInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeoInfoDataSet1 = New VeldeTec.GeoInfoDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Reference_ID_codeTextBox = New System.Windows.Forms.TextBox
        Me.First_authorTextBox = New System.Windows.Forms.TextBox
        Me.HectantTextBox = New System.Windows.Forms.TextBox
        Me.Other_authorsTextBox = New System.Windows.Forms.TextBox
        Me.Publication_dateTextBox = New System.Windows.Forms.TextBox
        Me.Publication_titleTextBox = New System.Windows.Forms.TextBox
        Me.First_editorTextBox = New System.Windows.Forms.TextBox
        Me.Larger_work_citationTextBox = New System.Windows.Forms.TextBox
        Me.Publication_placeTextBox = New System.Windows.Forms.TextBox
        Me.OriginatorTextBox = New System.Windows.Forms.TextBox
        Me.Series_nameTextBox = New System.Windows.Forms.TextBox
        Me.Issue_identificationTextBox = New System.Windows.Forms.TextBox
        Me.Map_identifierTextBox = New System.Windows.Forms.TextBox
        Me.Geospatial_formatTextBox = New System.Windows.Forms.TextBox
        Me.Processing_methodTextBox = New System.Windows.Forms.TextBox
        Me.Processing_scaleTextBox = New System.Windows.Forms.TextBox
        Me.Processing_dateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Reference_map_scaleTextBox = New System.Windows.Forms.TextBox
        Me.Reference_map_mediaTextBox = New System.Windows.Forms.TextBox
        Me.Reference_map_projectionTextBox = New System.Windows.Forms.TextBox
        Me.Base_map_nameTextBox = New System.Windows.Forms.TextBox
        Me.Base_map_scaleTextBox = New System.Windows.Forms.TextBox
        Me.Base_map_dateTextBox = New System.Windows.Forms.TextBox
        Me.Base_map_mediaTextBox = New System.Windows.Forms.TextBox
        Me.North_bounding_coordinateTextBox = New System.Windows.Forms.TextBox
        Me.South_bounding_coordinateTextBox = New System.Windows.Forms.TextBox
        Me.East_bounding_coordinateTextBox = New System.Windows.Forms.TextBox
        Me.West_bounding_coordinateTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdClose = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboRefID = New MTGCComboBox
        Me.cboMapUnits = New MTGCComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.QryRefGeoInfoTableAdapter = New VeldeTec.GeoInfoDataSetTableAdapters.qryRefGeoInfoTableAdapter
        Me.btnPrintForm = New System.Windows.Forms.Button
        Reference_ID_codeLabel = New System.Windows.Forms.Label
        First_authorLabel = New System.Windows.Forms.Label
        HectantLabel = New System.Windows.Forms.Label
        Other_authorsLabel = New System.Windows.Forms.Label
        Publication_dateLabel = New System.Windows.Forms.Label
        Publication_titleLabel = New System.Windows.Forms.Label
        First_editorLabel = New System.Windows.Forms.Label
        Larger_work_citationLabel = New System.Windows.Forms.Label
        Publication_placeLabel = New System.Windows.Forms.Label
        OriginatorLabel = New System.Windows.Forms.Label
        Series_nameLabel = New System.Windows.Forms.Label
        Issue_identificationLabel = New System.Windows.Forms.Label
        Map_identifierLabel = New System.Windows.Forms.Label
        Geospatial_formatLabel = New System.Windows.Forms.Label
        Processing_methodLabel = New System.Windows.Forms.Label
        Processing_scaleLabel = New System.Windows.Forms.Label
        Processing_dateLabel = New System.Windows.Forms.Label
        Reference_map_scaleLabel = New System.Windows.Forms.Label
        Reference_map_mediaLabel = New System.Windows.Forms.Label
        Reference_map_projectionLabel = New System.Windows.Forms.Label
        Base_map_nameLabel = New System.Windows.Forms.Label
        Base_map_scaleLabel = New System.Windows.Forms.Label
        Base_map_dateLabel = New System.Windows.Forms.Label
        Base_map_mediaLabel = New System.Windows.Forms.Label
        North_bounding_coordinateLabel = New System.Windows.Forms.Label
        South_bounding_coordinateLabel = New System.Windows.Forms.Label
        East_bounding_coordinateLabel = New System.Windows.Forms.Label
        West_bounding_coordinateLabel = New System.Windows.Forms.Label
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.QryRefGeoInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeoInfoDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Reference_ID_codeLabel
        '
        Reference_ID_codeLabel.AutoSize = True
        Reference_ID_codeLabel.Location = New System.Drawing.Point(6, 40)
        Reference_ID_codeLabel.Name = "Reference_ID_codeLabel"
        Reference_ID_codeLabel.Size = New System.Drawing.Size(101, 13)
        Reference_ID_codeLabel.TabIndex = 1
        Reference_ID_codeLabel.Text = "Reference ID code:"
        '
        'First_authorLabel
        '
        First_authorLabel.AutoSize = True
        First_authorLabel.Location = New System.Drawing.Point(6, 92)
        First_authorLabel.Name = "First_authorLabel"
        First_authorLabel.Size = New System.Drawing.Size(62, 13)
        First_authorLabel.TabIndex = 3
        First_authorLabel.Text = "First author:"
        '
        'HectantLabel
        '
        HectantLabel.AutoSize = True
        HectantLabel.Location = New System.Drawing.Point(6, 66)
        HectantLabel.Name = "HectantLabel"
        HectantLabel.Size = New System.Drawing.Size(48, 13)
        HectantLabel.TabIndex = 5
        HectantLabel.Text = "Hectant:"
        '
        'Other_authorsLabel
        '
        Other_authorsLabel.AutoSize = True
        Other_authorsLabel.Location = New System.Drawing.Point(349, 99)
        Other_authorsLabel.Name = "Other_authorsLabel"
        Other_authorsLabel.Size = New System.Drawing.Size(74, 13)
        Other_authorsLabel.TabIndex = 7
        Other_authorsLabel.Text = "Other authors:"
        '
        'Publication_dateLabel
        '
        Publication_dateLabel.AutoSize = True
        Publication_dateLabel.Location = New System.Drawing.Point(6, 118)
        Publication_dateLabel.Name = "Publication_dateLabel"
        Publication_dateLabel.Size = New System.Drawing.Size(86, 13)
        Publication_dateLabel.TabIndex = 9
        Publication_dateLabel.Text = "Publication date:"
        '
        'Publication_titleLabel
        '
        Publication_titleLabel.AutoSize = True
        Publication_titleLabel.Location = New System.Drawing.Point(349, 121)
        Publication_titleLabel.Name = "Publication_titleLabel"
        Publication_titleLabel.Size = New System.Drawing.Size(81, 13)
        Publication_titleLabel.TabIndex = 11
        Publication_titleLabel.Text = "Publication title:"
        '
        'First_editorLabel
        '
        First_editorLabel.AutoSize = True
        First_editorLabel.Location = New System.Drawing.Point(6, 144)
        First_editorLabel.Name = "First_editorLabel"
        First_editorLabel.Size = New System.Drawing.Size(58, 13)
        First_editorLabel.TabIndex = 13
        First_editorLabel.Text = "First editor:"
        '
        'Larger_work_citationLabel
        '
        Larger_work_citationLabel.AutoSize = True
        Larger_work_citationLabel.Location = New System.Drawing.Point(327, 144)
        Larger_work_citationLabel.Name = "Larger_work_citationLabel"
        Larger_work_citationLabel.Size = New System.Drawing.Size(103, 13)
        Larger_work_citationLabel.TabIndex = 15
        Larger_work_citationLabel.Text = "Larger work citation:"
        '
        'Publication_placeLabel
        '
        Publication_placeLabel.AutoSize = True
        Publication_placeLabel.Location = New System.Drawing.Point(339, 170)
        Publication_placeLabel.Name = "Publication_placeLabel"
        Publication_placeLabel.Size = New System.Drawing.Size(91, 13)
        Publication_placeLabel.TabIndex = 17
        Publication_placeLabel.Text = "Publication place:"
        '
        'OriginatorLabel
        '
        OriginatorLabel.AutoSize = True
        OriginatorLabel.Location = New System.Drawing.Point(6, 170)
        OriginatorLabel.Name = "OriginatorLabel"
        OriginatorLabel.Size = New System.Drawing.Size(55, 13)
        OriginatorLabel.TabIndex = 19
        OriginatorLabel.Text = "Originator:"
        '
        'Series_nameLabel
        '
        Series_nameLabel.AutoSize = True
        Series_nameLabel.Location = New System.Drawing.Point(6, 204)
        Series_nameLabel.Name = "Series_nameLabel"
        Series_nameLabel.Size = New System.Drawing.Size(68, 13)
        Series_nameLabel.TabIndex = 21
        Series_nameLabel.Text = "Series name:"
        '
        'Issue_identificationLabel
        '
        Issue_identificationLabel.AutoSize = True
        Issue_identificationLabel.Location = New System.Drawing.Point(333, 200)
        Issue_identificationLabel.Name = "Issue_identificationLabel"
        Issue_identificationLabel.Size = New System.Drawing.Size(97, 13)
        Issue_identificationLabel.TabIndex = 23
        Issue_identificationLabel.Text = "Issue identification:"
        '
        'Map_identifierLabel
        '
        Map_identifierLabel.AutoSize = True
        Map_identifierLabel.Location = New System.Drawing.Point(642, 200)
        Map_identifierLabel.Name = "Map_identifierLabel"
        Map_identifierLabel.Size = New System.Drawing.Size(73, 13)
        Map_identifierLabel.TabIndex = 25
        Map_identifierLabel.Text = "Map identifier:"
        '
        'Geospatial_formatLabel
        '
        Geospatial_formatLabel.AutoSize = True
        Geospatial_formatLabel.Location = New System.Drawing.Point(6, 239)
        Geospatial_formatLabel.Name = "Geospatial_formatLabel"
        Geospatial_formatLabel.Size = New System.Drawing.Size(84, 13)
        Geospatial_formatLabel.TabIndex = 27
        Geospatial_formatLabel.Text = "Geospatial data:"
        '
        'Processing_methodLabel
        '
        Processing_methodLabel.AutoSize = True
        Processing_methodLabel.Location = New System.Drawing.Point(7, 487)
        Processing_methodLabel.Name = "Processing_methodLabel"
        Processing_methodLabel.Size = New System.Drawing.Size(100, 13)
        Processing_methodLabel.TabIndex = 31
        Processing_methodLabel.Text = "Processing method:"
        '
        'Processing_scaleLabel
        '
        Processing_scaleLabel.AutoSize = True
        Processing_scaleLabel.Location = New System.Drawing.Point(358, 491)
        Processing_scaleLabel.Name = "Processing_scaleLabel"
        Processing_scaleLabel.Size = New System.Drawing.Size(90, 13)
        Processing_scaleLabel.TabIndex = 33
        Processing_scaleLabel.Text = "Processing scale:"
        '
        'Processing_dateLabel
        '
        Processing_dateLabel.AutoSize = True
        Processing_dateLabel.Location = New System.Drawing.Point(676, 491)
        Processing_dateLabel.Name = "Processing_dateLabel"
        Processing_dateLabel.Size = New System.Drawing.Size(86, 13)
        Processing_dateLabel.TabIndex = 35
        Processing_dateLabel.Text = "Processing date:"
        '
        'Reference_map_scaleLabel
        '
        Reference_map_scaleLabel.AutoSize = True
        Reference_map_scaleLabel.Location = New System.Drawing.Point(6, 314)
        Reference_map_scaleLabel.Name = "Reference_map_scaleLabel"
        Reference_map_scaleLabel.Size = New System.Drawing.Size(59, 13)
        Reference_map_scaleLabel.TabIndex = 37
        Reference_map_scaleLabel.Text = "Map scale:"
        '
        'Reference_map_mediaLabel
        '
        Reference_map_mediaLabel.AutoSize = True
        Reference_map_mediaLabel.Location = New System.Drawing.Point(282, 311)
        Reference_map_mediaLabel.Name = "Reference_map_mediaLabel"
        Reference_map_mediaLabel.Size = New System.Drawing.Size(62, 13)
        Reference_map_mediaLabel.TabIndex = 39
        Reference_map_mediaLabel.Text = "Map media:"
        '
        'Reference_map_projectionLabel
        '
        Reference_map_projectionLabel.AutoSize = True
        Reference_map_projectionLabel.Location = New System.Drawing.Point(510, 313)
        Reference_map_projectionLabel.Name = "Reference_map_projectionLabel"
        Reference_map_projectionLabel.Size = New System.Drawing.Size(80, 13)
        Reference_map_projectionLabel.TabIndex = 41
        Reference_map_projectionLabel.Text = "Map projection:"
        '
        'Base_map_nameLabel
        '
        Base_map_nameLabel.AutoSize = True
        Base_map_nameLabel.Location = New System.Drawing.Point(6, 336)
        Base_map_nameLabel.Name = "Base_map_nameLabel"
        Base_map_nameLabel.Size = New System.Drawing.Size(38, 13)
        Base_map_nameLabel.TabIndex = 43
        Base_map_nameLabel.Text = "Name:"
        '
        'Base_map_scaleLabel
        '
        Base_map_scaleLabel.AutoSize = True
        Base_map_scaleLabel.Location = New System.Drawing.Point(282, 340)
        Base_map_scaleLabel.Name = "Base_map_scaleLabel"
        Base_map_scaleLabel.Size = New System.Drawing.Size(37, 13)
        Base_map_scaleLabel.TabIndex = 45
        Base_map_scaleLabel.Text = "Scale:"
        '
        'Base_map_dateLabel
        '
        Base_map_dateLabel.AutoSize = True
        Base_map_dateLabel.Location = New System.Drawing.Point(510, 339)
        Base_map_dateLabel.Name = "Base_map_dateLabel"
        Base_map_dateLabel.Size = New System.Drawing.Size(33, 13)
        Base_map_dateLabel.TabIndex = 47
        Base_map_dateLabel.Text = "Date:"
        '
        'Base_map_mediaLabel
        '
        Base_map_mediaLabel.AutoSize = True
        Base_map_mediaLabel.Location = New System.Drawing.Point(6, 362)
        Base_map_mediaLabel.Name = "Base_map_mediaLabel"
        Base_map_mediaLabel.Size = New System.Drawing.Size(39, 13)
        Base_map_mediaLabel.TabIndex = 49
        Base_map_mediaLabel.Text = "Media:"
        '
        'North_bounding_coordinateLabel
        '
        North_bounding_coordinateLabel.AutoSize = True
        North_bounding_coordinateLabel.Location = New System.Drawing.Point(7, 390)
        North_bounding_coordinateLabel.Name = "North_bounding_coordinateLabel"
        North_bounding_coordinateLabel.Size = New System.Drawing.Size(136, 13)
        North_bounding_coordinateLabel.TabIndex = 51
        North_bounding_coordinateLabel.Text = "North bounding coordinate:"
        '
        'South_bounding_coordinateLabel
        '
        South_bounding_coordinateLabel.AutoSize = True
        South_bounding_coordinateLabel.Location = New System.Drawing.Point(7, 416)
        South_bounding_coordinateLabel.Name = "South_bounding_coordinateLabel"
        South_bounding_coordinateLabel.Size = New System.Drawing.Size(138, 13)
        South_bounding_coordinateLabel.TabIndex = 53
        South_bounding_coordinateLabel.Text = "South bounding coordinate:"
        '
        'East_bounding_coordinateLabel
        '
        East_bounding_coordinateLabel.AutoSize = True
        East_bounding_coordinateLabel.Location = New System.Drawing.Point(358, 390)
        East_bounding_coordinateLabel.Name = "East_bounding_coordinateLabel"
        East_bounding_coordinateLabel.Size = New System.Drawing.Size(131, 13)
        East_bounding_coordinateLabel.TabIndex = 55
        East_bounding_coordinateLabel.Text = "East bounding coordinate:"
        '
        'West_bounding_coordinateLabel
        '
        West_bounding_coordinateLabel.AutoSize = True
        West_bounding_coordinateLabel.Location = New System.Drawing.Point(358, 419)
        West_bounding_coordinateLabel.Name = "West_bounding_coordinateLabel"
        West_bounding_coordinateLabel.Size = New System.Drawing.Size(135, 13)
        West_bounding_coordinateLabel.TabIndex = 57
        West_bounding_coordinateLabel.Text = "West bounding coordinate:"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BindingNavigator1.BindingSource = Me.QryRefGeoInfoBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(9, 518)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(210, 25)
        Me.BindingNavigator1.TabIndex = 0
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'QryRefGeoInfoBindingSource
        '
        Me.QryRefGeoInfoBindingSource.DataMember = "qryRefGeoInfo"
        Me.QryRefGeoInfoBindingSource.DataSource = Me.GeoInfoDataSet1
        '
        'GeoInfoDataSet1
        '
        Me.GeoInfoDataSet1.DataSetName = "GeoInfoDataSet"
        Me.GeoInfoDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Reference_ID_codeTextBox
        '
        Me.Reference_ID_codeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Reference ID code", True))
        Me.Reference_ID_codeTextBox.Location = New System.Drawing.Point(112, 37)
        Me.Reference_ID_codeTextBox.Name = "Reference_ID_codeTextBox"
        Me.Reference_ID_codeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Reference_ID_codeTextBox.TabIndex = 0
        '
        'First_authorTextBox
        '
        Me.First_authorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "First author", True))
        Me.First_authorTextBox.Location = New System.Drawing.Point(112, 89)
        Me.First_authorTextBox.Name = "First_authorTextBox"
        Me.First_authorTextBox.Size = New System.Drawing.Size(200, 20)
        Me.First_authorTextBox.TabIndex = 2
        '
        'HectantTextBox
        '
        Me.HectantTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Hectant", True))
        Me.HectantTextBox.Location = New System.Drawing.Point(112, 63)
        Me.HectantTextBox.Name = "HectantTextBox"
        Me.HectantTextBox.Size = New System.Drawing.Size(200, 20)
        Me.HectantTextBox.TabIndex = 1
        '
        'Other_authorsTextBox
        '
        Me.Other_authorsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Other authors", True))
        Me.Other_authorsTextBox.Location = New System.Drawing.Point(436, 92)
        Me.Other_authorsTextBox.Name = "Other_authorsTextBox"
        Me.Other_authorsTextBox.Size = New System.Drawing.Size(387, 20)
        Me.Other_authorsTextBox.TabIndex = 3
        '
        'Publication_dateTextBox
        '
        Me.Publication_dateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Publication date", True))
        Me.Publication_dateTextBox.Location = New System.Drawing.Point(112, 115)
        Me.Publication_dateTextBox.Name = "Publication_dateTextBox"
        Me.Publication_dateTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Publication_dateTextBox.TabIndex = 4
        '
        'Publication_titleTextBox
        '
        Me.Publication_titleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Publication title", True))
        Me.Publication_titleTextBox.Location = New System.Drawing.Point(436, 118)
        Me.Publication_titleTextBox.Name = "Publication_titleTextBox"
        Me.Publication_titleTextBox.Size = New System.Drawing.Size(499, 20)
        Me.Publication_titleTextBox.TabIndex = 5
        '
        'First_editorTextBox
        '
        Me.First_editorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "First editor", True))
        Me.First_editorTextBox.Location = New System.Drawing.Point(112, 140)
        Me.First_editorTextBox.Name = "First_editorTextBox"
        Me.First_editorTextBox.Size = New System.Drawing.Size(200, 20)
        Me.First_editorTextBox.TabIndex = 6
        '
        'Larger_work_citationTextBox
        '
        Me.Larger_work_citationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Larger work citation", True))
        Me.Larger_work_citationTextBox.Location = New System.Drawing.Point(436, 141)
        Me.Larger_work_citationTextBox.Name = "Larger_work_citationTextBox"
        Me.Larger_work_citationTextBox.Size = New System.Drawing.Size(499, 20)
        Me.Larger_work_citationTextBox.TabIndex = 7
        '
        'Publication_placeTextBox
        '
        Me.Publication_placeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Publication place", True))
        Me.Publication_placeTextBox.Location = New System.Drawing.Point(436, 167)
        Me.Publication_placeTextBox.Name = "Publication_placeTextBox"
        Me.Publication_placeTextBox.Size = New System.Drawing.Size(290, 20)
        Me.Publication_placeTextBox.TabIndex = 9
        '
        'OriginatorTextBox
        '
        Me.OriginatorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Originator", True))
        Me.OriginatorTextBox.Location = New System.Drawing.Point(112, 167)
        Me.OriginatorTextBox.Name = "OriginatorTextBox"
        Me.OriginatorTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OriginatorTextBox.TabIndex = 8
        '
        'Series_nameTextBox
        '
        Me.Series_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Series name", True))
        Me.Series_nameTextBox.Location = New System.Drawing.Point(112, 197)
        Me.Series_nameTextBox.Name = "Series_nameTextBox"
        Me.Series_nameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Series_nameTextBox.TabIndex = 10
        '
        'Issue_identificationTextBox
        '
        Me.Issue_identificationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Issue identification", True))
        Me.Issue_identificationTextBox.Location = New System.Drawing.Point(436, 197)
        Me.Issue_identificationTextBox.Name = "Issue_identificationTextBox"
        Me.Issue_identificationTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Issue_identificationTextBox.TabIndex = 11
        '
        'Map_identifierTextBox
        '
        Me.Map_identifierTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Map identifier", True))
        Me.Map_identifierTextBox.Location = New System.Drawing.Point(721, 197)
        Me.Map_identifierTextBox.Name = "Map_identifierTextBox"
        Me.Map_identifierTextBox.Size = New System.Drawing.Size(102, 20)
        Me.Map_identifierTextBox.TabIndex = 12
        '
        'Geospatial_formatTextBox
        '
        Me.Geospatial_formatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Geospatial format", True))
        Me.Geospatial_formatTextBox.Location = New System.Drawing.Point(112, 232)
        Me.Geospatial_formatTextBox.Name = "Geospatial_formatTextBox"
        Me.Geospatial_formatTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Geospatial_formatTextBox.TabIndex = 13
        '
        'Processing_methodTextBox
        '
        Me.Processing_methodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Processing method", True))
        Me.Processing_methodTextBox.Location = New System.Drawing.Point(151, 484)
        Me.Processing_methodTextBox.Name = "Processing_methodTextBox"
        Me.Processing_methodTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Processing_methodTextBox.TabIndex = 25
        '
        'Processing_scaleTextBox
        '
        Me.Processing_scaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Processing scale", True))
        Me.Processing_scaleTextBox.Location = New System.Drawing.Point(454, 484)
        Me.Processing_scaleTextBox.Name = "Processing_scaleTextBox"
        Me.Processing_scaleTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Processing_scaleTextBox.TabIndex = 26
        '
        'Processing_dateDateTimePicker
        '
        Me.Processing_dateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.QryRefGeoInfoBindingSource, "Processing date", True))
        Me.Processing_dateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Processing_dateDateTimePicker.Location = New System.Drawing.Point(768, 483)
        Me.Processing_dateDateTimePicker.Name = "Processing_dateDateTimePicker"
        Me.Processing_dateDateTimePicker.Size = New System.Drawing.Size(89, 20)
        Me.Processing_dateDateTimePicker.TabIndex = 27
        '
        'Reference_map_scaleTextBox
        '
        Me.Reference_map_scaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Reference map scale", True))
        Me.Reference_map_scaleTextBox.Location = New System.Drawing.Point(71, 307)
        Me.Reference_map_scaleTextBox.Name = "Reference_map_scaleTextBox"
        Me.Reference_map_scaleTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Reference_map_scaleTextBox.TabIndex = 14
        '
        'Reference_map_mediaTextBox
        '
        Me.Reference_map_mediaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Reference map media", True))
        Me.Reference_map_mediaTextBox.Location = New System.Drawing.Point(349, 307)
        Me.Reference_map_mediaTextBox.Name = "Reference_map_mediaTextBox"
        Me.Reference_map_mediaTextBox.Size = New System.Drawing.Size(140, 20)
        Me.Reference_map_mediaTextBox.TabIndex = 15
        '
        'Reference_map_projectionTextBox
        '
        Me.Reference_map_projectionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Reference map projection", True))
        Me.Reference_map_projectionTextBox.Location = New System.Drawing.Point(603, 307)
        Me.Reference_map_projectionTextBox.Name = "Reference_map_projectionTextBox"
        Me.Reference_map_projectionTextBox.Size = New System.Drawing.Size(171, 20)
        Me.Reference_map_projectionTextBox.TabIndex = 16
        '
        'Base_map_nameTextBox
        '
        Me.Base_map_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Base map name", True))
        Me.Base_map_nameTextBox.Location = New System.Drawing.Point(71, 333)
        Me.Base_map_nameTextBox.Name = "Base_map_nameTextBox"
        Me.Base_map_nameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Base_map_nameTextBox.TabIndex = 17
        '
        'Base_map_scaleTextBox
        '
        Me.Base_map_scaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Base map scale", True))
        Me.Base_map_scaleTextBox.Location = New System.Drawing.Point(349, 337)
        Me.Base_map_scaleTextBox.Name = "Base_map_scaleTextBox"
        Me.Base_map_scaleTextBox.Size = New System.Drawing.Size(140, 20)
        Me.Base_map_scaleTextBox.TabIndex = 18
        '
        'Base_map_dateTextBox
        '
        Me.Base_map_dateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Base map date", True))
        Me.Base_map_dateTextBox.Location = New System.Drawing.Point(603, 336)
        Me.Base_map_dateTextBox.Name = "Base_map_dateTextBox"
        Me.Base_map_dateTextBox.Size = New System.Drawing.Size(88, 20)
        Me.Base_map_dateTextBox.TabIndex = 19
        '
        'Base_map_mediaTextBox
        '
        Me.Base_map_mediaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "Base map media", True))
        Me.Base_map_mediaTextBox.Location = New System.Drawing.Point(71, 359)
        Me.Base_map_mediaTextBox.Name = "Base_map_mediaTextBox"
        Me.Base_map_mediaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Base_map_mediaTextBox.TabIndex = 20
        '
        'North_bounding_coordinateTextBox
        '
        Me.North_bounding_coordinateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "North bounding coordinate", True))
        Me.North_bounding_coordinateTextBox.Location = New System.Drawing.Point(151, 390)
        Me.North_bounding_coordinateTextBox.Name = "North_bounding_coordinateTextBox"
        Me.North_bounding_coordinateTextBox.Size = New System.Drawing.Size(120, 20)
        Me.North_bounding_coordinateTextBox.TabIndex = 21
        '
        'South_bounding_coordinateTextBox
        '
        Me.South_bounding_coordinateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "South bounding coordinate", True))
        Me.South_bounding_coordinateTextBox.Location = New System.Drawing.Point(151, 413)
        Me.South_bounding_coordinateTextBox.Name = "South_bounding_coordinateTextBox"
        Me.South_bounding_coordinateTextBox.Size = New System.Drawing.Size(120, 20)
        Me.South_bounding_coordinateTextBox.TabIndex = 23
        '
        'East_bounding_coordinateTextBox
        '
        Me.East_bounding_coordinateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "East bounding coordinate", True))
        Me.East_bounding_coordinateTextBox.Location = New System.Drawing.Point(502, 390)
        Me.East_bounding_coordinateTextBox.Name = "East_bounding_coordinateTextBox"
        Me.East_bounding_coordinateTextBox.Size = New System.Drawing.Size(134, 20)
        Me.East_bounding_coordinateTextBox.TabIndex = 22
        '
        'West_bounding_coordinateTextBox
        '
        Me.West_bounding_coordinateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryRefGeoInfoBindingSource, "West bounding coordinate", True))
        Me.West_bounding_coordinateTextBox.Location = New System.Drawing.Point(502, 412)
        Me.West_bounding_coordinateTextBox.Name = "West_bounding_coordinateTextBox"
        Me.West_bounding_coordinateTextBox.Size = New System.Drawing.Size(134, 20)
        Me.West_bounding_coordinateTextBox.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 283)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 13)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "Reference Base Map"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 460)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 13)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "Conversion Information"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(467, 262)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 61
        '
        'cmdClose
        '
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClose.Location = New System.Drawing.Point(843, 1)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 62
        Me.cmdClose.Text = "E&xit"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 13)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Quick Find Reference ID"
        '
        'cboRefID
        '
        Me.cboRefID.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.cboRefID.ArrowColor = System.Drawing.Color.Black
        Me.cboRefID.BindedControl = CType(resources.GetObject("cboRefID.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.cboRefID.BorderStyle = CType(1, MTGCComboBox.TipiBordi)
        Me.cboRefID.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboRefID.ColumnNum = 4
        Me.cboRefID.ColumnWidth = "100;400;150;50"
        Me.cboRefID.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.cboRefID.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.cboRefID.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.cboRefID.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.cboRefID.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.cboRefID.DisplayMember = "Text"
        Me.cboRefID.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboRefID.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.cboRefID.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.cboRefID.DropDownForeColor = System.Drawing.Color.Black
        Me.cboRefID.DropDownStyle = CType(0, MTGCComboBox.CustomDropDownStyle)
        Me.cboRefID.DropDownWidth = 720
        Me.cboRefID.GridLineColor = System.Drawing.Color.LightGray
        Me.cboRefID.GridLineHorizontal = False
        Me.cboRefID.GridLineVertical = False
        Me.cboRefID.HighlightBorderColor = System.Drawing.Color.Blue
        Me.cboRefID.HighlightBorderOnMouseEvents = True
        Me.cboRefID.LoadingType = CType(0, MTGCComboBox.CaricamentoCombo)
        Me.cboRefID.Location = New System.Drawing.Point(137, 1)
        Me.cboRefID.ManagingFastMouseMoving = True
        Me.cboRefID.ManagingFastMouseMovingInterval = 30
        Me.cboRefID.Name = "cboRefID"
        Me.cboRefID.NormalBorderColor = System.Drawing.Color.Black
        Me.cboRefID.SelectedItem = Nothing
        Me.cboRefID.SelectedValue = Nothing
        Me.cboRefID.Size = New System.Drawing.Size(175, 21)
        Me.cboRefID.TabIndex = 0
        '
        'cboMapUnits
        '
        Me.cboMapUnits.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.cboMapUnits.ArrowColor = System.Drawing.Color.Black
        Me.cboMapUnits.BindedControl = CType(resources.GetObject("cboMapUnits.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.cboMapUnits.BorderStyle = CType(1, MTGCComboBox.TipiBordi)
        Me.cboMapUnits.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMapUnits.ColumnNum = 4
        Me.cboMapUnits.ColumnWidth = "75;250;50;0"
        Me.cboMapUnits.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.cboMapUnits.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.cboMapUnits.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.cboMapUnits.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.cboMapUnits.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.cboMapUnits.DisplayMember = "Text"
        Me.cboMapUnits.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboMapUnits.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.cboMapUnits.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.cboMapUnits.DropDownForeColor = System.Drawing.Color.Black
        Me.cboMapUnits.DropDownStyle = CType(0, MTGCComboBox.CustomDropDownStyle)
        Me.cboMapUnits.DropDownWidth = 400
        Me.cboMapUnits.GridLineColor = System.Drawing.Color.LightGray
        Me.cboMapUnits.GridLineHorizontal = False
        Me.cboMapUnits.GridLineVertical = False
        Me.cboMapUnits.HighlightBorderColor = System.Drawing.Color.Blue
        Me.cboMapUnits.HighlightBorderOnMouseEvents = True
        Me.cboMapUnits.LoadingType = CType(0, MTGCComboBox.CaricamentoCombo)
        Me.cboMapUnits.Location = New System.Drawing.Point(436, 231)
        Me.cboMapUnits.ManagingFastMouseMoving = True
        Me.cboMapUnits.ManagingFastMouseMovingInterval = 30
        Me.cboMapUnits.Name = "cboMapUnits"
        Me.cboMapUnits.NormalBorderColor = System.Drawing.Color.Black
        Me.cboMapUnits.SelectedItem = Nothing
        Me.cboMapUnits.SelectedValue = Nothing
        Me.cboMapUnits.Size = New System.Drawing.Size(200, 21)
        Me.cboMapUnits.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(372, 238)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "Map Units:"
        '
        'QryRefGeoInfoTableAdapter
        '
        Me.QryRefGeoInfoTableAdapter.ClearBeforeFill = True
        '
        'btnPrintForm
        '
        Me.btnPrintForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintForm.Image = CType(resources.GetObject("btnPrintForm.Image"), System.Drawing.Image)
        Me.btnPrintForm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrintForm.Location = New System.Drawing.Point(748, 1)
        Me.btnPrintForm.Name = "btnPrintForm"
        Me.btnPrintForm.Size = New System.Drawing.Size(75, 23)
        Me.btnPrintForm.TabIndex = 67
        Me.btnPrintForm.Text = "&Print"
        Me.btnPrintForm.UseVisualStyleBackColor = True
        '
        'frmGeoInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 540)
        Me.Controls.Add(Me.btnPrintForm)
        Me.Controls.Add(Me.cboMapUnits)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboRefID)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Reference_ID_codeLabel)
        Me.Controls.Add(Me.Reference_ID_codeTextBox)
        Me.Controls.Add(First_authorLabel)
        Me.Controls.Add(Me.First_authorTextBox)
        Me.Controls.Add(HectantLabel)
        Me.Controls.Add(Me.HectantTextBox)
        Me.Controls.Add(Other_authorsLabel)
        Me.Controls.Add(Me.Other_authorsTextBox)
        Me.Controls.Add(Publication_dateLabel)
        Me.Controls.Add(Me.Publication_dateTextBox)
        Me.Controls.Add(Publication_titleLabel)
        Me.Controls.Add(Me.Publication_titleTextBox)
        Me.Controls.Add(First_editorLabel)
        Me.Controls.Add(Me.First_editorTextBox)
        Me.Controls.Add(Larger_work_citationLabel)
        Me.Controls.Add(Me.Larger_work_citationTextBox)
        Me.Controls.Add(Publication_placeLabel)
        Me.Controls.Add(Me.Publication_placeTextBox)
        Me.Controls.Add(OriginatorLabel)
        Me.Controls.Add(Me.OriginatorTextBox)
        Me.Controls.Add(Series_nameLabel)
        Me.Controls.Add(Me.Series_nameTextBox)
        Me.Controls.Add(Issue_identificationLabel)
        Me.Controls.Add(Me.Issue_identificationTextBox)
        Me.Controls.Add(Map_identifierLabel)
        Me.Controls.Add(Me.Map_identifierTextBox)
        Me.Controls.Add(Geospatial_formatLabel)
        Me.Controls.Add(Me.Geospatial_formatTextBox)
        Me.Controls.Add(Processing_methodLabel)
        Me.Controls.Add(Me.Processing_methodTextBox)
        Me.Controls.Add(Processing_scaleLabel)
        Me.Controls.Add(Me.Processing_scaleTextBox)
        Me.Controls.Add(Processing_dateLabel)
        Me.Controls.Add(Me.Processing_dateDateTimePicker)
        Me.Controls.Add(Reference_map_scaleLabel)
        Me.Controls.Add(Me.Reference_map_scaleTextBox)
        Me.Controls.Add(Reference_map_mediaLabel)
        Me.Controls.Add(Me.Reference_map_mediaTextBox)
        Me.Controls.Add(Reference_map_projectionLabel)
        Me.Controls.Add(Me.Reference_map_projectionTextBox)
        Me.Controls.Add(Base_map_nameLabel)
        Me.Controls.Add(Me.Base_map_nameTextBox)
        Me.Controls.Add(Base_map_scaleLabel)
        Me.Controls.Add(Me.Base_map_scaleTextBox)
        Me.Controls.Add(Base_map_dateLabel)
        Me.Controls.Add(Me.Base_map_dateTextBox)
        Me.Controls.Add(Base_map_mediaLabel)
        Me.Controls.Add(Me.Base_map_mediaTextBox)
        Me.Controls.Add(North_bounding_coordinateLabel)
        Me.Controls.Add(Me.North_bounding_coordinateTextBox)
        Me.Controls.Add(South_bounding_coordinateLabel)
        Me.Controls.Add(Me.South_bounding_coordinateTextBox)
        Me.Controls.Add(East_bounding_coordinateLabel)
        Me.Controls.Add(Me.East_bounding_coordinateTextBox)
        Me.Controls.Add(West_bounding_coordinateLabel)
        Me.Controls.Add(Me.West_bounding_coordinateTextBox)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "frmGeoInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Reference Geologic Information"
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.QryRefGeoInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeoInfoDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GeoInfoDataSet1 As VeldeTec.GeoInfoDataSet
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QryRefGeoInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QryRefGeoInfoTableAdapter As VeldeTec.GeoInfoDataSetTableAdapters.qryRefGeoInfoTableAdapter
    Friend WithEvents Reference_ID_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents First_authorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HectantTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Other_authorsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Publication_dateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Publication_titleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents First_editorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Larger_work_citationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Publication_placeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OriginatorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Series_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Issue_identificationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Map_identifierTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Geospatial_formatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Processing_methodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Processing_scaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Processing_dateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Reference_map_scaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Reference_map_mediaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Reference_map_projectionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Base_map_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Base_map_scaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Base_map_dateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Base_map_mediaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents North_bounding_coordinateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents South_bounding_coordinateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents East_bounding_coordinateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents West_bounding_coordinateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboRefID As MTGCComboBox
    Friend WithEvents cboMapUnits As MTGCComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnPrintForm As System.Windows.Forms.Button
End Class
