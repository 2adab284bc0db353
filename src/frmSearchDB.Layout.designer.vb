Partial Class frmSearchDB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim First_editorLabel As System.Windows.Forms.Label
        Dim Publication_placeLabel As System.Windows.Forms.Label
        Dim Publication_titleLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearchDB))
        Me.cmdClose = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lsvResults = New System.Windows.Forms.ListView
        Me.chRefID = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chFirstAuthor = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chPubTitle = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chHectant = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chPubDate = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chUnitLbl = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chSubUnit = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chSubUnitMod = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.chMapUnitName = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.Geospatialformat = New MTGCComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Originator = New MTGCComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Seriesname = New MTGCComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Publicationtitle = New System.Windows.Forms.TextBox
        Me.Firsteditor = New System.Windows.Forms.TextBox
        Me.Publicationplace = New System.Windows.Forms.TextBox
        Me.PublicationdateTo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.PublicationdateFrom = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Firstauthor = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Hectant = New MTGCComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboSeekRefID = New MTGCComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.cmdClear2 = New System.Windows.Forms.Button
        Me.cmdSearch2 = New System.Windows.Forms.Button
        Me.Label60 = New System.Windows.Forms.Label
        Me.GeneralStructureModifier = New System.Windows.Forms.TextBox
        Me.GeneralStructureTerms = New MTGCComboBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.DeformationModifier = New System.Windows.Forms.TextBox
        Me.DeformationBreakage = New MTGCComboBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.OutcropModifier = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.LayeringModifier = New System.Windows.Forms.TextBox
        Me.OutcropSizeandShape = New MTGCComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.OutcropType = New MTGCComboBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Layering = New MTGCComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.WeatheredColorKey = New MTGCComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.FreshColorKeyword = New MTGCComboBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.FreshColorModifier = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.WeatheredColorModifier = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Member = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Formation = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Group = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Terrane = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TypicalThickness = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.MaximumThickness = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.MinimumThickness = New System.Windows.Forms.TextBox
        Me.Paleontology = New System.Windows.Forms.CheckBox
        Me.Petrography = New System.Windows.Forms.CheckBox
        Me.Geochemistry = New System.Windows.Forms.CheckBox
        Me.Paleogeomorphology = New MTGCComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.GeneticOrigin = New MTGCComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.RemMagnetPolarity = New MTGCComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.RadiometricAgeType = New MTGCComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.RadioAgePrefix = New MTGCComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.AgeCertainty = New MTGCComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.StratAgeRelation = New MTGCComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.QueriedMaxStrat = New MTGCComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.QueriedMinStrat = New MTGCComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.MaximumStratAge = New MTGCComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.MinimumStratAge = New MTGCComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.cmdClear3 = New System.Windows.Forms.Button
        Me.cmdSearch3 = New System.Windows.Forms.Button
        Me.Label72 = New System.Windows.Forms.Label
        Me.GeneralCompModifier = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.AlterationModifier = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.BackgroundFillingCompModifier = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.PiecesCrystalsClastsModifier = New System.Windows.Forms.TextBox
        Me.GeneralCompositionTerms = New MTGCComboBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.PostDepositionProcessComposition = New MTGCComboBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.OpenSpaceFillingComposition = New MTGCComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.PiecesCrystalsClasts = New MTGCComboBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.GeneralTextureTermsModifier = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.VoidsSizeandShapeModifier = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.CrystalGrainsSizeShapeModifier = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.PostDepositionProcessModifier = New System.Windows.Forms.TextBox
        Me.GeneralTextureTerms = New MTGCComboBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.VoidsSizeandShape = New MTGCComboBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.CrystalGrainsSizeShape = New MTGCComboBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.PostDepositionProcessAmount = New MTGCComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.MtgcComboBox1 = New MTGCComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.MtgcComboBox2 = New MTGCComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.MtgcComboBox3 = New MTGCComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.MtgcComboBox4 = New MTGCComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.MtgcComboBox5 = New MTGCComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.MtgcComboBox6 = New MTGCComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.MtgcComboBox7 = New MTGCComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.MtgcComboBox8 = New MTGCComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.MtgcComboBox9 = New MTGCComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.MtgcComboBox10 = New MTGCComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.MtgcComboBox11 = New MTGCComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblRecCount = New System.Windows.Forms.Label
        Publication_titleLabel = New System.Windows.Forms.Label
        First_editorLabel = New System.Windows.Forms.Label
        Publication_placeLabel = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Publication_titleLabel
        '
        Publication_titleLabel.AutoSize = True
        Publication_titleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Publication_titleLabel.Location = New System.Drawing.Point(9, 62)
        Publication_titleLabel.Name = "Publication_titleLabel"
        Publication_titleLabel.Size = New System.Drawing.Size(95, 13)
        Publication_titleLabel.TabIndex = 76
        Publication_titleLabel.Text = "Publication title"
        '
        'First_editorLabel
        '
        First_editorLabel.AutoSize = True
        First_editorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        First_editorLabel.Location = New System.Drawing.Point(10, 89)
        First_editorLabel.Name = "First_editorLabel"
        First_editorLabel.Size = New System.Drawing.Size(67, 13)
        First_editorLabel.TabIndex = 78
        First_editorLabel.Text = "First editor"
        '
        'Publication_placeLabel
        '
        Publication_placeLabel.AutoSize = True
        Publication_placeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Publication_placeLabel.Location = New System.Drawing.Point(575, 62)
        Publication_placeLabel.Name = "Publication_placeLabel"
        Publication_placeLabel.Size = New System.Drawing.Size(105, 13)
        Publication_placeLabel.TabIndex = 80
        Publication_placeLabel.Text = "Publication place"
        '
        'cmdClose
        '
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClose.Location = New System.Drawing.Point(873, 2)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 63
        Me.cmdClose.Text = "E&xit"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(1, 31)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(979, 488)
        Me.TabControl1.TabIndex = 64
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblRecCount)
        Me.TabPage1.Controls.Add(Me.Label80)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.lsvResults)
        Me.TabPage1.Controls.Add(Me.cmdClear)
        Me.TabPage1.Controls.Add(Me.cmdSearch)
        Me.TabPage1.Controls.Add(Me.Geospatialformat)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Originator)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Seriesname)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Publication_titleLabel)
        Me.TabPage1.Controls.Add(Me.Publicationtitle)
        Me.TabPage1.Controls.Add(First_editorLabel)
        Me.TabPage1.Controls.Add(Me.Firsteditor)
        Me.TabPage1.Controls.Add(Publication_placeLabel)
        Me.TabPage1.Controls.Add(Me.Publicationplace)
        Me.TabPage1.Controls.Add(Me.PublicationdateTo)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.PublicationdateFrom)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Firstauthor)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Hectant)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.cboSeekRefID)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(971, 462)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Main"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(111, 203)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(206, 13)
        Me.Label80.TabIndex = 92
        Me.Label80.Text = "Double click row to see details of map unit"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 203)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 13)
        Me.Label9.TabIndex = 91
        Me.Label9.Text = "Search Results"
        '
        'lsvResults
        '
        Me.lsvResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chRefID, Me.chFirstAuthor, Me.chPubTitle, Me.chHectant, Me.chPubDate, Me.chUnitLbl, Me.chSubUnit, Me.chSubUnitMod, Me.chMapUnitName})
        Me.lsvResults.FullRowSelect = True
        Me.lsvResults.GridLines = True
        Me.lsvResults.Location = New System.Drawing.Point(13, 219)
        Me.lsvResults.MultiSelect = False
        Me.lsvResults.Name = "lsvResults"
        Me.lsvResults.Size = New System.Drawing.Size(951, 216)
        Me.lsvResults.TabIndex = 90
        Me.lsvResults.UseCompatibleStateImageBehavior = False
        Me.lsvResults.View = System.Windows.Forms.View.Details
        '
        'chRefID
        '
        Me.chRefID.DisplayIndex = 1
        Me.chRefID.Text = "ref id"
        Me.chRefID.Width = 0
        '
        'chFirstAuthor
        '
        Me.chFirstAuthor.DisplayIndex = 0
        Me.chFirstAuthor.Text = "First Author"
        Me.chFirstAuthor.Width = 125
        '
        'chPubTitle
        '
        Me.chPubTitle.Text = "Publication Title"
        Me.chPubTitle.Width = 228
        '
        'chHectant
        '
        Me.chHectant.Text = "Hectant"
        '
        'chPubDate
        '
        Me.chPubDate.Text = "Pub Date"
        Me.chPubDate.Width = 66
        '
        'chUnitLbl
        '
        Me.chUnitLbl.Text = "Unit Label"
        Me.chUnitLbl.Width = 75
        '
        'chSubUnit
        '
        Me.chSubUnit.Text = "SubUnit"
        Me.chSubUnit.Width = 75
        '
        'chSubUnitMod
        '
        Me.chSubUnitMod.Text = "SubUnit Modifier"
        Me.chSubUnitMod.Width = 100
        '
        'chMapUnitName
        '
        Me.chMapUnitName.Text = "Map Unit Name"
        Me.chMapUnitName.Width = 203
        '
        'cmdClear
        '
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.Image = CType(resources.GetObject("cmdClear.Image"), System.Drawing.Image)
        Me.cmdClear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClear.Location = New System.Drawing.Point(562, 165)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(120, 23)
        Me.cmdClear.TabIndex = 89
        Me.cmdClear.Text = "C&lear Criteria"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'cmdSearch
        '
        Me.cmdSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch.Image = CType(resources.GetObject("cmdSearch.Image"), System.Drawing.Image)
        Me.cmdSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSearch.Location = New System.Drawing.Point(436, 165)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(120, 23)
        Me.cmdSearch.TabIndex = 88
        Me.cmdSearch.Text = "&Search"
        Me.cmdSearch.UseVisualStyleBackColor = True
        '
        'Geospatialformat
        '
        Me.Geospatialformat.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Geospatialformat.ArrowColor = System.Drawing.Color.Black
        Me.Geospatialformat.BindedControl = CType(resources.GetObject("Geospatialformat.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.Geospatialformat.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.Geospatialformat.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.Geospatialformat.ColumnNum = 1
        Me.Geospatialformat.ColumnWidth = "275"
        Me.Geospatialformat.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Geospatialformat.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.Geospatialformat.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.Geospatialformat.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.Geospatialformat.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.Geospatialformat.DisplayMember = "Text"
        Me.Geospatialformat.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Geospatialformat.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Geospatialformat.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Geospatialformat.DropDownForeColor = System.Drawing.Color.Black
        Me.Geospatialformat.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.Geospatialformat.DropDownWidth = 275
        Me.Geospatialformat.GridLineColor = System.Drawing.Color.LightGray
        Me.Geospatialformat.GridLineHorizontal = False
        Me.Geospatialformat.GridLineVertical = False
        Me.Geospatialformat.HighlightBorderColor = System.Drawing.Color.Blue
        Me.Geospatialformat.HighlightBorderOnMouseEvents = True
        Me.Geospatialformat.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.Geospatialformat.Location = New System.Drawing.Point(114, 165)
        Me.Geospatialformat.ManagingFastMouseMoving = True
        Me.Geospatialformat.ManagingFastMouseMovingInterval = 30
        Me.Geospatialformat.Name = "Geospatialformat"
        Me.Geospatialformat.NormalBorderColor = System.Drawing.Color.Black
        Me.Geospatialformat.SelectedItem = Nothing
        Me.Geospatialformat.SelectedValue = Nothing
        Me.Geospatialformat.Size = New System.Drawing.Size(275, 21)
        Me.Geospatialformat.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 173)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 13)
        Me.Label8.TabIndex = 86
        Me.Label8.Text = "Geospatial data"
        '
        'Originator
        '
        Me.Originator.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Originator.ArrowColor = System.Drawing.Color.Black
        Me.Originator.BindedControl = CType(resources.GetObject("Originator.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.Originator.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.Originator.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.Originator.ColumnNum = 1
        Me.Originator.ColumnWidth = "275"
        Me.Originator.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Originator.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.Originator.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.Originator.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.Originator.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.Originator.DisplayMember = "Text"
        Me.Originator.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Originator.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Originator.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Originator.DropDownForeColor = System.Drawing.Color.Black
        Me.Originator.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.Originator.DropDownWidth = 295
        Me.Originator.GridLineColor = System.Drawing.Color.LightGray
        Me.Originator.GridLineHorizontal = False
        Me.Originator.GridLineVertical = False
        Me.Originator.HighlightBorderColor = System.Drawing.Color.Blue
        Me.Originator.HighlightBorderOnMouseEvents = True
        Me.Originator.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.Originator.Location = New System.Drawing.Point(114, 138)
        Me.Originator.ManagingFastMouseMoving = True
        Me.Originator.ManagingFastMouseMovingInterval = 30
        Me.Originator.Name = "Originator"
        Me.Originator.NormalBorderColor = System.Drawing.Color.Black
        Me.Originator.SelectedItem = Nothing
        Me.Originator.SelectedValue = Nothing
        Me.Originator.Size = New System.Drawing.Size(275, 21)
        Me.Originator.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 146)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 84
        Me.Label7.Text = "Originator"
        '
        'Seriesname
        '
        Me.Seriesname.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Seriesname.ArrowColor = System.Drawing.Color.Black
        Me.Seriesname.BindedControl = CType(resources.GetObject("Seriesname.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.Seriesname.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.Seriesname.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.Seriesname.ColumnNum = 1
        Me.Seriesname.ColumnWidth = "200"
        Me.Seriesname.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Seriesname.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.Seriesname.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.Seriesname.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.Seriesname.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.Seriesname.DisplayMember = "Text"
        Me.Seriesname.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Seriesname.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Seriesname.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Seriesname.DropDownForeColor = System.Drawing.Color.Black
        Me.Seriesname.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.Seriesname.DropDownWidth = 220
        Me.Seriesname.GridLineColor = System.Drawing.Color.LightGray
        Me.Seriesname.GridLineHorizontal = False
        Me.Seriesname.GridLineVertical = False
        Me.Seriesname.HighlightBorderColor = System.Drawing.Color.Blue
        Me.Seriesname.HighlightBorderOnMouseEvents = True
        Me.Seriesname.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.Seriesname.Location = New System.Drawing.Point(114, 111)
        Me.Seriesname.ManagingFastMouseMoving = True
        Me.Seriesname.ManagingFastMouseMovingInterval = 30
        Me.Seriesname.Name = "Seriesname"
        Me.Seriesname.NormalBorderColor = System.Drawing.Color.Black
        Me.Seriesname.SelectedItem = Nothing
        Me.Seriesname.SelectedValue = Nothing
        Me.Seriesname.Size = New System.Drawing.Size(275, 21)
        Me.Seriesname.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 82
        Me.Label6.Text = "Series name"
        '
        'Publicationtitle
        '
        Me.Publicationtitle.Location = New System.Drawing.Point(114, 59)
        Me.Publicationtitle.Name = "Publicationtitle"
        Me.Publicationtitle.Size = New System.Drawing.Size(446, 20)
        Me.Publicationtitle.TabIndex = 5
        '
        'Firsteditor
        '
        Me.Firsteditor.Location = New System.Drawing.Point(114, 85)
        Me.Firsteditor.Name = "Firsteditor"
        Me.Firsteditor.Size = New System.Drawing.Size(200, 20)
        Me.Firsteditor.TabIndex = 7
        '
        'Publicationplace
        '
        Me.Publicationplace.Location = New System.Drawing.Point(686, 59)
        Me.Publicationplace.Name = "Publicationplace"
        Me.Publicationplace.Size = New System.Drawing.Size(223, 20)
        Me.Publicationplace.TabIndex = 6
        '
        'PublicationdateTo
        '
        Me.PublicationdateTo.AcceptsReturn = True
        Me.PublicationdateTo.Location = New System.Drawing.Point(275, 33)
        Me.PublicationdateTo.Name = "PublicationdateTo"
        Me.PublicationdateTo.Size = New System.Drawing.Size(68, 20)
        Me.PublicationdateTo.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(244, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "and"
        '
        'PublicationdateFrom
        '
        Me.PublicationdateFrom.Location = New System.Drawing.Point(170, 33)
        Me.PublicationdateFrom.Name = "PublicationdateFrom"
        Me.PublicationdateFrom.Size = New System.Drawing.Size(68, 20)
        Me.PublicationdateFrom.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 13)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "Publication Date between "
        '
        'Firstauthor
        '
        Me.Firstauthor.Location = New System.Drawing.Point(511, 7)
        Me.Firstauthor.Name = "Firstauthor"
        Me.Firstauthor.Size = New System.Drawing.Size(260, 20)
        Me.Firstauthor.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(433, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "First Author"
        '
        'Hectant
        '
        Me.Hectant.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Hectant.ArrowColor = System.Drawing.Color.Black
        Me.Hectant.BindedControl = CType(resources.GetObject("Hectant.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.Hectant.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.Hectant.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.Hectant.ColumnNum = 1
        Me.Hectant.ColumnWidth = "50"
        Me.Hectant.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Hectant.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.Hectant.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.Hectant.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.Hectant.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.Hectant.DisplayMember = "Text"
        Me.Hectant.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Hectant.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Hectant.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Hectant.DropDownForeColor = System.Drawing.Color.Black
        Me.Hectant.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.Hectant.DropDownWidth = 50
        Me.Hectant.GridLineColor = System.Drawing.Color.LightGray
        Me.Hectant.GridLineHorizontal = False
        Me.Hectant.GridLineVertical = False
        Me.Hectant.HighlightBorderColor = System.Drawing.Color.Blue
        Me.Hectant.HighlightBorderOnMouseEvents = True
        Me.Hectant.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.Hectant.Location = New System.Drawing.Point(334, 6)
        Me.Hectant.ManagingFastMouseMoving = True
        Me.Hectant.ManagingFastMouseMovingInterval = 30
        Me.Hectant.Name = "Hectant"
        Me.Hectant.NormalBorderColor = System.Drawing.Color.Black
        Me.Hectant.SelectedItem = Nothing
        Me.Hectant.SelectedValue = Nothing
        Me.Hectant.Size = New System.Drawing.Size(76, 21)
        Me.Hectant.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(283, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Hectant"
        '
        'cboSeekRefID
        '
        Me.cboSeekRefID.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.cboSeekRefID.ArrowColor = System.Drawing.Color.Black
        Me.cboSeekRefID.BindedControl = CType(resources.GetObject("cboSeekRefID.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.cboSeekRefID.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.cboSeekRefID.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboSeekRefID.ColumnNum = 4
        Me.cboSeekRefID.ColumnWidth = "100;100;450;50"
        Me.cboSeekRefID.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.cboSeekRefID.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.cboSeekRefID.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.cboSeekRefID.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.cboSeekRefID.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.cboSeekRefID.DisplayMember = "Text"
        Me.cboSeekRefID.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboSeekRefID.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.cboSeekRefID.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.cboSeekRefID.DropDownForeColor = System.Drawing.Color.Black
        Me.cboSeekRefID.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.cboSeekRefID.DropDownWidth = 720
        Me.cboSeekRefID.GridLineColor = System.Drawing.Color.LightGray
        Me.cboSeekRefID.GridLineHorizontal = False
        Me.cboSeekRefID.GridLineVertical = False
        Me.cboSeekRefID.HighlightBorderColor = System.Drawing.Color.Blue
        Me.cboSeekRefID.HighlightBorderOnMouseEvents = True
        Me.cboSeekRefID.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.cboSeekRefID.Location = New System.Drawing.Point(96, 6)
        Me.cboSeekRefID.ManagingFastMouseMoving = True
        Me.cboSeekRefID.ManagingFastMouseMovingInterval = 30
        Me.cboSeekRefID.Name = "cboSeekRefID"
        Me.cboSeekRefID.NormalBorderColor = System.Drawing.Color.Black
        Me.cboSeekRefID.SelectedItem = Nothing
        Me.cboSeekRefID.SelectedValue = Nothing
        Me.cboSeekRefID.Size = New System.Drawing.Size(175, 21)
        Me.cboSeekRefID.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 66
        Me.Label4.Text = "Reference ID"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cmdClear2)
        Me.TabPage2.Controls.Add(Me.cmdSearch2)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.GeneralStructureModifier)
        Me.TabPage2.Controls.Add(Me.GeneralStructureTerms)
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.Label59)
        Me.TabPage2.Controls.Add(Me.DeformationModifier)
        Me.TabPage2.Controls.Add(Me.DeformationBreakage)
        Me.TabPage2.Controls.Add(Me.Label58)
        Me.TabPage2.Controls.Add(Me.Label57)
        Me.TabPage2.Controls.Add(Me.OutcropModifier)
        Me.TabPage2.Controls.Add(Me.Label56)
        Me.TabPage2.Controls.Add(Me.LayeringModifier)
        Me.TabPage2.Controls.Add(Me.OutcropSizeandShape)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.OutcropType)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.Layering)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.WeatheredColorKey)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.FreshColorKeyword)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.FreshColorModifier)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.WeatheredColorModifier)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Member)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Formation)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Group)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Terrane)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.TypicalThickness)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.MaximumThickness)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.MinimumThickness)
        Me.TabPage2.Controls.Add(Me.Paleontology)
        Me.TabPage2.Controls.Add(Me.Petrography)
        Me.TabPage2.Controls.Add(Me.Geochemistry)
        Me.TabPage2.Controls.Add(Me.Paleogeomorphology)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.GeneticOrigin)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.RemMagnetPolarity)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.RadiometricAgeType)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.RadioAgePrefix)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.AgeCertainty)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.StratAgeRelation)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.QueriedMaxStrat)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.QueriedMinStrat)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.MaximumStratAge)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.MinimumStratAge)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(971, 462)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Age / Environment / Thickness /Stratigraphic / Colors / Outcrops"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cmdClear2
        '
        Me.cmdClear2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear2.Image = CType(resources.GetObject("cmdClear2.Image"), System.Drawing.Image)
        Me.cmdClear2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClear2.Location = New System.Drawing.Point(846, 416)
        Me.cmdClear2.Name = "cmdClear2"
        Me.cmdClear2.Size = New System.Drawing.Size(119, 23)
        Me.cmdClear2.TabIndex = 156
        Me.cmdClear2.Text = "C&lear Criteria"
        Me.cmdClear2.UseVisualStyleBackColor = True
        '
        'cmdSearch2
        '
        Me.cmdSearch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch2.Image = CType(resources.GetObject("cmdSearch2.Image"), System.Drawing.Image)
        Me.cmdSearch2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSearch2.Location = New System.Drawing.Point(721, 416)
        Me.cmdSearch2.Name = "cmdSearch2"
        Me.cmdSearch2.Size = New System.Drawing.Size(119, 23)
        Me.cmdSearch2.TabIndex = 155
        Me.cmdSearch2.Text = "&Search"
        Me.cmdSearch2.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Red
        Me.Label60.Location = New System.Drawing.Point(347, 415)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(156, 13)
        Me.Label60.TabIndex = 154
        Me.Label60.Text = "General Structure Modifier"
        '
        'GeneralStructureModifier
        '
        Me.GeneralStructureModifier.Location = New System.Drawing.Point(509, 408)
        Me.GeneralStructureModifier.Name = "GeneralStructureModifier"
        Me.GeneralStructureModifier.Size = New System.Drawing.Size(115, 20)
        Me.GeneralStructureModifier.TabIndex = 33
        '
        'GeneralStructureTerms
        '
        Me.GeneralStructureTerms.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.GeneralStructureTerms.ArrowColor = System.Drawing.Color.Black
        Me.GeneralStructureTerms.BindedControl = CType(resources.GetObject("GeneralStructureTerms.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.GeneralStructureTerms.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.GeneralStructureTerms.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.GeneralStructureTerms.ColumnNum = 1
        Me.GeneralStructureTerms.ColumnWidth = "200"
        Me.GeneralStructureTerms.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.GeneralStructureTerms.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.GeneralStructureTerms.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.GeneralStructureTerms.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.GeneralStructureTerms.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.GeneralStructureTerms.DisplayMember = "Text"
        Me.GeneralStructureTerms.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GeneralStructureTerms.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GeneralStructureTerms.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.GeneralStructureTerms.DropDownForeColor = System.Drawing.Color.Black
        Me.GeneralStructureTerms.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.GeneralStructureTerms.DropDownWidth = 220
        Me.GeneralStructureTerms.GridLineColor = System.Drawing.Color.LightGray
        Me.GeneralStructureTerms.GridLineHorizontal = False
        Me.GeneralStructureTerms.GridLineVertical = False
        Me.GeneralStructureTerms.HighlightBorderColor = System.Drawing.Color.Blue
        Me.GeneralStructureTerms.HighlightBorderOnMouseEvents = True
        Me.GeneralStructureTerms.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.GeneralStructureTerms.Location = New System.Drawing.Point(169, 408)
        Me.GeneralStructureTerms.ManagingFastMouseMoving = True
        Me.GeneralStructureTerms.ManagingFastMouseMovingInterval = 30
        Me.GeneralStructureTerms.Name = "GeneralStructureTerms"
        Me.GeneralStructureTerms.NormalBorderColor = System.Drawing.Color.Black
        Me.GeneralStructureTerms.SelectedItem = Nothing
        Me.GeneralStructureTerms.SelectedValue = Nothing
        Me.GeneralStructureTerms.Size = New System.Drawing.Size(172, 21)
        Me.GeneralStructureTerms.TabIndex = 32
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Red
        Me.Label61.Location = New System.Drawing.Point(24, 416)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(145, 13)
        Me.Label61.TabIndex = 151
        Me.Label61.Text = "General Structure Terms"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label59.Location = New System.Drawing.Point(563, 389)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(182, 13)
        Me.Label59.TabIndex = 150
        Me.Label59.Text = "Deformation Breakage Modifier"
        '
        'DeformationModifier
        '
        Me.DeformationModifier.Location = New System.Drawing.Point(755, 383)
        Me.DeformationModifier.Name = "DeformationModifier"
        Me.DeformationModifier.Size = New System.Drawing.Size(115, 20)
        Me.DeformationModifier.TabIndex = 31
        '
        'DeformationBreakage
        '
        Me.DeformationBreakage.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.DeformationBreakage.ArrowColor = System.Drawing.Color.Black
        Me.DeformationBreakage.BindedControl = CType(resources.GetObject("DeformationBreakage.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.DeformationBreakage.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.DeformationBreakage.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.DeformationBreakage.ColumnNum = 1
        Me.DeformationBreakage.ColumnWidth = "200"
        Me.DeformationBreakage.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.DeformationBreakage.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.DeformationBreakage.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DeformationBreakage.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.DeformationBreakage.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.DeformationBreakage.DisplayMember = "Text"
        Me.DeformationBreakage.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DeformationBreakage.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.DeformationBreakage.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DeformationBreakage.DropDownForeColor = System.Drawing.Color.Black
        Me.DeformationBreakage.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.DeformationBreakage.DropDownWidth = 220
        Me.DeformationBreakage.GridLineColor = System.Drawing.Color.LightGray
        Me.DeformationBreakage.GridLineHorizontal = False
        Me.DeformationBreakage.GridLineVertical = False
        Me.DeformationBreakage.HighlightBorderColor = System.Drawing.Color.Blue
        Me.DeformationBreakage.HighlightBorderOnMouseEvents = True
        Me.DeformationBreakage.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.DeformationBreakage.Location = New System.Drawing.Point(394, 382)
        Me.DeformationBreakage.ManagingFastMouseMoving = True
        Me.DeformationBreakage.ManagingFastMouseMovingInterval = 30
        Me.DeformationBreakage.Name = "DeformationBreakage"
        Me.DeformationBreakage.NormalBorderColor = System.Drawing.Color.Black
        Me.DeformationBreakage.SelectedItem = Nothing
        Me.DeformationBreakage.SelectedValue = Nothing
        Me.DeformationBreakage.Size = New System.Drawing.Size(152, 21)
        Me.DeformationBreakage.TabIndex = 30
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label58.Location = New System.Drawing.Point(255, 389)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(133, 13)
        Me.Label58.TabIndex = 147
        Me.Label58.Text = "Deformation Breakage"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label57.Location = New System.Drawing.Point(24, 389)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(101, 13)
        Me.Label57.TabIndex = 146
        Me.Label57.Text = "Outcrop Modifier"
        '
        'OutcropModifier
        '
        Me.OutcropModifier.Location = New System.Drawing.Point(131, 382)
        Me.OutcropModifier.Name = "OutcropModifier"
        Me.OutcropModifier.Size = New System.Drawing.Size(115, 20)
        Me.OutcropModifier.TabIndex = 29
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.CadetBlue
        Me.Label56.Location = New System.Drawing.Point(243, 363)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(112, 13)
        Me.Label56.TabIndex = 144
        Me.Label56.Text = " Layering  Modifier"
        '
        'LayeringModifier
        '
        Me.LayeringModifier.Location = New System.Drawing.Point(361, 356)
        Me.LayeringModifier.Name = "LayeringModifier"
        Me.LayeringModifier.Size = New System.Drawing.Size(94, 20)
        Me.LayeringModifier.TabIndex = 26
        '
        'OutcropSizeandShape
        '
        Me.OutcropSizeandShape.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.OutcropSizeandShape.ArrowColor = System.Drawing.Color.Black
        Me.OutcropSizeandShape.BindedControl = CType(resources.GetObject("OutcropSizeandShape.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.OutcropSizeandShape.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.OutcropSizeandShape.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.OutcropSizeandShape.ColumnNum = 1
        Me.OutcropSizeandShape.ColumnWidth = "200"
        Me.OutcropSizeandShape.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.OutcropSizeandShape.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.OutcropSizeandShape.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.OutcropSizeandShape.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.OutcropSizeandShape.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.OutcropSizeandShape.DisplayMember = "Text"
        Me.OutcropSizeandShape.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OutcropSizeandShape.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.OutcropSizeandShape.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OutcropSizeandShape.DropDownForeColor = System.Drawing.Color.Black
        Me.OutcropSizeandShape.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.OutcropSizeandShape.DropDownWidth = 220
        Me.OutcropSizeandShape.GridLineColor = System.Drawing.Color.LightGray
        Me.OutcropSizeandShape.GridLineHorizontal = False
        Me.OutcropSizeandShape.GridLineVertical = False
        Me.OutcropSizeandShape.HighlightBorderColor = System.Drawing.Color.Blue
        Me.OutcropSizeandShape.HighlightBorderOnMouseEvents = True
        Me.OutcropSizeandShape.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.OutcropSizeandShape.Location = New System.Drawing.Point(830, 355)
        Me.OutcropSizeandShape.ManagingFastMouseMoving = True
        Me.OutcropSizeandShape.ManagingFastMouseMovingInterval = 30
        Me.OutcropSizeandShape.Name = "OutcropSizeandShape"
        Me.OutcropSizeandShape.NormalBorderColor = System.Drawing.Color.Black
        Me.OutcropSizeandShape.SelectedItem = Nothing
        Me.OutcropSizeandShape.SelectedValue = Nothing
        Me.OutcropSizeandShape.Size = New System.Drawing.Size(135, 21)
        Me.OutcropSizeandShape.TabIndex = 28
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label55.Location = New System.Drawing.Point(693, 363)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(131, 13)
        Me.Label55.TabIndex = 141
        Me.Label55.Text = "Outcrop Size && Shape"
        '
        'OutcropType
        '
        Me.OutcropType.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.OutcropType.ArrowColor = System.Drawing.Color.Black
        Me.OutcropType.BindedControl = CType(resources.GetObject("OutcropType.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.OutcropType.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.OutcropType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.OutcropType.ColumnNum = 1
        Me.OutcropType.ColumnWidth = "200"
        Me.OutcropType.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.OutcropType.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.OutcropType.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.OutcropType.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.OutcropType.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.OutcropType.DisplayMember = "Text"
        Me.OutcropType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OutcropType.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.OutcropType.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OutcropType.DropDownForeColor = System.Drawing.Color.Black
        Me.OutcropType.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.OutcropType.DropDownWidth = 220
        Me.OutcropType.GridLineColor = System.Drawing.Color.LightGray
        Me.OutcropType.GridLineHorizontal = False
        Me.OutcropType.GridLineVertical = False
        Me.OutcropType.HighlightBorderColor = System.Drawing.Color.Blue
        Me.OutcropType.HighlightBorderOnMouseEvents = True
        Me.OutcropType.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.OutcropType.Location = New System.Drawing.Point(550, 355)
        Me.OutcropType.ManagingFastMouseMoving = True
        Me.OutcropType.ManagingFastMouseMovingInterval = 30
        Me.OutcropType.Name = "OutcropType"
        Me.OutcropType.NormalBorderColor = System.Drawing.Color.Black
        Me.OutcropType.SelectedItem = Nothing
        Me.OutcropType.SelectedValue = Nothing
        Me.OutcropType.Size = New System.Drawing.Size(135, 21)
        Me.OutcropType.TabIndex = 27
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label54.Location = New System.Drawing.Point(461, 363)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(83, 13)
        Me.Label54.TabIndex = 139
        Me.Label54.Text = "Outcrop View"
        '
        'Layering
        '
        Me.Layering.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Layering.ArrowColor = System.Drawing.Color.Black
        Me.Layering.BindedControl = CType(resources.GetObject("Layering.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.Layering.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.Layering.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.Layering.ColumnNum = 1
        Me.Layering.ColumnWidth = "200"
        Me.Layering.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Layering.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.Layering.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.Layering.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.Layering.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.Layering.DisplayMember = "Text"
        Me.Layering.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Layering.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Layering.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Layering.DropDownForeColor = System.Drawing.Color.Black
        Me.Layering.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.Layering.DropDownWidth = 220
        Me.Layering.GridLineColor = System.Drawing.Color.LightGray
        Me.Layering.GridLineHorizontal = False
        Me.Layering.GridLineVertical = False
        Me.Layering.HighlightBorderColor = System.Drawing.Color.Blue
        Me.Layering.HighlightBorderOnMouseEvents = True
        Me.Layering.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.Layering.Location = New System.Drawing.Point(85, 355)
        Me.Layering.ManagingFastMouseMoving = True
        Me.Layering.ManagingFastMouseMovingInterval = 30
        Me.Layering.Name = "Layering"
        Me.Layering.NormalBorderColor = System.Drawing.Color.Black
        Me.Layering.SelectedItem = Nothing
        Me.Layering.SelectedValue = Nothing
        Me.Layering.Size = New System.Drawing.Size(152, 21)
        Me.Layering.TabIndex = 25
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.CadetBlue
        Me.Label53.Location = New System.Drawing.Point(24, 363)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(55, 13)
        Me.Label53.TabIndex = 137
        Me.Label53.Text = "Layering"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.CadetBlue
        Me.Label52.Location = New System.Drawing.Point(25, 339)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(201, 13)
        Me.Label52.TabIndex = 136
        Me.Label52.Text = "OUTCROP MAJOR STRUCTURES"
        '
        'WeatheredColorKey
        '
        Me.WeatheredColorKey.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.WeatheredColorKey.ArrowColor = System.Drawing.Color.Black
        Me.WeatheredColorKey.BindedControl = CType(resources.GetObject("WeatheredColorKey.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.WeatheredColorKey.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.WeatheredColorKey.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.WeatheredColorKey.ColumnNum = 1
        Me.WeatheredColorKey.ColumnWidth = "200"
        Me.WeatheredColorKey.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.WeatheredColorKey.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.WeatheredColorKey.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.WeatheredColorKey.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.WeatheredColorKey.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.WeatheredColorKey.DisplayMember = "Text"
        Me.WeatheredColorKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.WeatheredColorKey.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.WeatheredColorKey.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.WeatheredColorKey.DropDownForeColor = System.Drawing.Color.Black
        Me.WeatheredColorKey.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.WeatheredColorKey.DropDownWidth = 220
        Me.WeatheredColorKey.GridLineColor = System.Drawing.Color.LightGray
        Me.WeatheredColorKey.GridLineHorizontal = False
        Me.WeatheredColorKey.GridLineVertical = False
        Me.WeatheredColorKey.HighlightBorderColor = System.Drawing.Color.Blue
        Me.WeatheredColorKey.HighlightBorderOnMouseEvents = True
        Me.WeatheredColorKey.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.WeatheredColorKey.Location = New System.Drawing.Point(149, 305)
        Me.WeatheredColorKey.ManagingFastMouseMoving = True
        Me.WeatheredColorKey.ManagingFastMouseMovingInterval = 30
        Me.WeatheredColorKey.Name = "WeatheredColorKey"
        Me.WeatheredColorKey.NormalBorderColor = System.Drawing.Color.Black
        Me.WeatheredColorKey.SelectedItem = Nothing
        Me.WeatheredColorKey.SelectedValue = Nothing
        Me.WeatheredColorKey.Size = New System.Drawing.Size(183, 21)
        Me.WeatheredColorKey.TabIndex = 23
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label51.Location = New System.Drawing.Point(25, 313)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(127, 13)
        Me.Label51.TabIndex = 134
        Me.Label51.Text = "Weathered Color Key"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FreshColorKeyword
        '
        Me.FreshColorKeyword.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.FreshColorKeyword.ArrowColor = System.Drawing.Color.Black
        Me.FreshColorKeyword.BindedControl = CType(resources.GetObject("FreshColorKeyword.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.FreshColorKeyword.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.FreshColorKeyword.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.FreshColorKeyword.ColumnNum = 1
        Me.FreshColorKeyword.ColumnWidth = "200"
        Me.FreshColorKeyword.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.FreshColorKeyword.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.FreshColorKeyword.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.FreshColorKeyword.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.FreshColorKeyword.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.FreshColorKeyword.DisplayMember = "Text"
        Me.FreshColorKeyword.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FreshColorKeyword.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.FreshColorKeyword.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.FreshColorKeyword.DropDownForeColor = System.Drawing.Color.Black
        Me.FreshColorKeyword.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.FreshColorKeyword.DropDownWidth = 220
        Me.FreshColorKeyword.GridLineColor = System.Drawing.Color.LightGray
        Me.FreshColorKeyword.GridLineHorizontal = False
        Me.FreshColorKeyword.GridLineVertical = False
        Me.FreshColorKeyword.HighlightBorderColor = System.Drawing.Color.Blue
        Me.FreshColorKeyword.HighlightBorderOnMouseEvents = True
        Me.FreshColorKeyword.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.FreshColorKeyword.Location = New System.Drawing.Point(149, 270)
        Me.FreshColorKeyword.ManagingFastMouseMoving = True
        Me.FreshColorKeyword.ManagingFastMouseMovingInterval = 30
        Me.FreshColorKeyword.Name = "FreshColorKeyword"
        Me.FreshColorKeyword.NormalBorderColor = System.Drawing.Color.Black
        Me.FreshColorKeyword.SelectedItem = Nothing
        Me.FreshColorKeyword.SelectedValue = Nothing
        Me.FreshColorKeyword.Size = New System.Drawing.Size(183, 21)
        Me.FreshColorKeyword.TabIndex = 21
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label50.Location = New System.Drawing.Point(24, 278)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(123, 13)
        Me.Label50.TabIndex = 132
        Me.Label50.Text = "Fresh Color Keyword"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label47.Location = New System.Drawing.Point(366, 278)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(120, 13)
        Me.Label47.TabIndex = 131
        Me.Label47.Text = "Fresh Color Modifier"
        '
        'FreshColorModifier
        '
        Me.FreshColorModifier.Location = New System.Drawing.Point(492, 271)
        Me.FreshColorModifier.Name = "FreshColorModifier"
        Me.FreshColorModifier.Size = New System.Drawing.Size(115, 20)
        Me.FreshColorModifier.TabIndex = 22
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label48.Location = New System.Drawing.Point(24, 260)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(57, 13)
        Me.Label48.TabIndex = 129
        Me.Label48.Text = "COLORS"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label49.Location = New System.Drawing.Point(335, 312)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(151, 13)
        Me.Label49.TabIndex = 128
        Me.Label49.Text = "Weathered Color Modifier"
        '
        'WeatheredColorModifier
        '
        Me.WeatheredColorModifier.Location = New System.Drawing.Point(492, 305)
        Me.WeatheredColorModifier.Name = "WeatheredColorModifier"
        Me.WeatheredColorModifier.Size = New System.Drawing.Size(115, 20)
        Me.WeatheredColorModifier.TabIndex = 24
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label46.Location = New System.Drawing.Point(779, 237)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(51, 13)
        Me.Label46.TabIndex = 126
        Me.Label46.Text = "Member"
        '
        'Member
        '
        Me.Member.Location = New System.Drawing.Point(836, 230)
        Me.Member.Name = "Member"
        Me.Member.Size = New System.Drawing.Size(115, 20)
        Me.Member.TabIndex = 20
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label42.Location = New System.Drawing.Point(563, 237)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(62, 13)
        Me.Label42.TabIndex = 124
        Me.Label42.Text = "Formation"
        '
        'Formation
        '
        Me.Formation.Location = New System.Drawing.Point(631, 230)
        Me.Formation.Name = "Formation"
        Me.Formation.Size = New System.Drawing.Size(115, 20)
        Me.Formation.TabIndex = 19
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label43.Location = New System.Drawing.Point(347, 237)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(41, 13)
        Me.Label43.TabIndex = 122
        Me.Label43.Text = "Group"
        '
        'Group
        '
        Me.Group.Location = New System.Drawing.Point(395, 230)
        Me.Group.Name = "Group"
        Me.Group.Size = New System.Drawing.Size(115, 20)
        Me.Group.TabIndex = 18
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label44.Location = New System.Drawing.Point(24, 218)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(107, 13)
        Me.Label44.TabIndex = 120
        Me.Label44.Text = "STRATIGRAPHIC"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label45.Location = New System.Drawing.Point(85, 237)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(51, 13)
        Me.Label45.TabIndex = 119
        Me.Label45.Text = "Terrane"
        '
        'Terrane
        '
        Me.Terrane.Location = New System.Drawing.Point(144, 230)
        Me.Terrane.Name = "Terrane"
        Me.Terrane.Size = New System.Drawing.Size(115, 20)
        Me.Terrane.TabIndex = 17
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label41.Location = New System.Drawing.Point(516, 194)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(110, 13)
        Me.Label41.TabIndex = 117
        Me.Label41.Text = "Typical Thickness"
        '
        'TypicalThickness
        '
        Me.TypicalThickness.Location = New System.Drawing.Point(632, 187)
        Me.TypicalThickness.Name = "TypicalThickness"
        Me.TypicalThickness.Size = New System.Drawing.Size(115, 20)
        Me.TypicalThickness.TabIndex = 16
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label40.Location = New System.Drawing.Point(270, 194)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(120, 13)
        Me.Label40.TabIndex = 115
        Me.Label40.Text = "Maximum Thickness"
        '
        'MaximumThickness
        '
        Me.MaximumThickness.Location = New System.Drawing.Point(396, 187)
        Me.MaximumThickness.Name = "MaximumThickness"
        Me.MaximumThickness.Size = New System.Drawing.Size(115, 20)
        Me.MaximumThickness.TabIndex = 15
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label24.Location = New System.Drawing.Point(25, 176)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 113
        Me.Label24.Text = "THICKNESS"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label23.Location = New System.Drawing.Point(25, 194)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(117, 13)
        Me.Label23.TabIndex = 112
        Me.Label23.Text = "Minimum Thickness"
        '
        'MinimumThickness
        '
        Me.MinimumThickness.Location = New System.Drawing.Point(145, 187)
        Me.MinimumThickness.Name = "MinimumThickness"
        Me.MinimumThickness.Size = New System.Drawing.Size(115, 20)
        Me.MinimumThickness.TabIndex = 14
        '
        'Paleontology
        '
        Me.Paleontology.AutoSize = True
        Me.Paleontology.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paleontology.ForeColor = System.Drawing.Color.Blue
        Me.Paleontology.Location = New System.Drawing.Point(869, 137)
        Me.Paleontology.Name = "Paleontology"
        Me.Paleontology.Size = New System.Drawing.Size(99, 17)
        Me.Paleontology.TabIndex = 13
        Me.Paleontology.Text = "Paleontology"
        Me.Paleontology.UseVisualStyleBackColor = True
        '
        'Petrography
        '
        Me.Petrography.AutoSize = True
        Me.Petrography.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Petrography.ForeColor = System.Drawing.Color.Blue
        Me.Petrography.Location = New System.Drawing.Point(757, 137)
        Me.Petrography.Name = "Petrography"
        Me.Petrography.Size = New System.Drawing.Size(94, 17)
        Me.Petrography.TabIndex = 12
        Me.Petrography.Text = "Petrography"
        Me.Petrography.UseVisualStyleBackColor = True
        '
        'Geochemistry
        '
        Me.Geochemistry.AutoSize = True
        Me.Geochemistry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Geochemistry.ForeColor = System.Drawing.Color.Blue
        Me.Geochemistry.Location = New System.Drawing.Point(649, 137)
        Me.Geochemistry.Name = "Geochemistry"
        Me.Geochemistry.Size = New System.Drawing.Size(102, 17)
        Me.Geochemistry.TabIndex = 11
        Me.Geochemistry.Text = "Geochemistry"
        Me.Geochemistry.UseVisualStyleBackColor = True
        '
        'Paleogeomorphology
        '
        Me.Paleogeomorphology.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Paleogeomorphology.ArrowColor = System.Drawing.Color.Black
        Me.Paleogeomorphology.BindedControl = CType(resources.GetObject("Paleogeomorphology.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.Paleogeomorphology.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.Paleogeomorphology.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.Paleogeomorphology.ColumnNum = 1
        Me.Paleogeomorphology.ColumnWidth = "200"
        Me.Paleogeomorphology.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.Paleogeomorphology.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.Paleogeomorphology.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.Paleogeomorphology.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.Paleogeomorphology.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.Paleogeomorphology.DisplayMember = "Text"
        Me.Paleogeomorphology.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Paleogeomorphology.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Paleogeomorphology.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Paleogeomorphology.DropDownForeColor = System.Drawing.Color.Black
        Me.Paleogeomorphology.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.Paleogeomorphology.DropDownWidth = 220
        Me.Paleogeomorphology.GridLineColor = System.Drawing.Color.LightGray
        Me.Paleogeomorphology.GridLineHorizontal = False
        Me.Paleogeomorphology.GridLineVertical = False
        Me.Paleogeomorphology.HighlightBorderColor = System.Drawing.Color.Blue
        Me.Paleogeomorphology.HighlightBorderOnMouseEvents = True
        Me.Paleogeomorphology.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.Paleogeomorphology.Location = New System.Drawing.Point(446, 137)
        Me.Paleogeomorphology.ManagingFastMouseMoving = True
        Me.Paleogeomorphology.ManagingFastMouseMovingInterval = 30
        Me.Paleogeomorphology.Name = "Paleogeomorphology"
        Me.Paleogeomorphology.NormalBorderColor = System.Drawing.Color.Black
        Me.Paleogeomorphology.SelectedItem = Nothing
        Me.Paleogeomorphology.SelectedValue = Nothing
        Me.Paleogeomorphology.Size = New System.Drawing.Size(183, 21)
        Me.Paleogeomorphology.TabIndex = 10
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(316, 145)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(124, 13)
        Me.Label21.TabIndex = 106
        Me.Label21.Text = "Paleogeomorphology"
        '
        'GeneticOrigin
        '
        Me.GeneticOrigin.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.GeneticOrigin.ArrowColor = System.Drawing.Color.Black
        Me.GeneticOrigin.BindedControl = CType(resources.GetObject("GeneticOrigin.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.GeneticOrigin.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.GeneticOrigin.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.GeneticOrigin.ColumnNum = 1
        Me.GeneticOrigin.ColumnWidth = "200"
        Me.GeneticOrigin.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.GeneticOrigin.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.GeneticOrigin.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.GeneticOrigin.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.GeneticOrigin.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.GeneticOrigin.DisplayMember = "Text"
        Me.GeneticOrigin.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GeneticOrigin.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GeneticOrigin.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.GeneticOrigin.DropDownForeColor = System.Drawing.Color.Black
        Me.GeneticOrigin.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.GeneticOrigin.DropDownWidth = 220
        Me.GeneticOrigin.GridLineColor = System.Drawing.Color.LightGray
        Me.GeneticOrigin.GridLineHorizontal = False
        Me.GeneticOrigin.GridLineVertical = False
        Me.GeneticOrigin.HighlightBorderColor = System.Drawing.Color.Blue
        Me.GeneticOrigin.HighlightBorderOnMouseEvents = True
        Me.GeneticOrigin.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.GeneticOrigin.Location = New System.Drawing.Point(118, 137)
        Me.GeneticOrigin.ManagingFastMouseMoving = True
        Me.GeneticOrigin.ManagingFastMouseMovingInterval = 30
        Me.GeneticOrigin.Name = "GeneticOrigin"
        Me.GeneticOrigin.NormalBorderColor = System.Drawing.Color.Black
        Me.GeneticOrigin.SelectedItem = Nothing
        Me.GeneticOrigin.SelectedValue = Nothing
        Me.GeneticOrigin.Size = New System.Drawing.Size(183, 21)
        Me.GeneticOrigin.TabIndex = 9
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(24, 145)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 13)
        Me.Label22.TabIndex = 104
        Me.Label22.Text = "Genetic Origin"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(24, 121)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(98, 13)
        Me.Label20.TabIndex = 103
        Me.Label20.Text = "ENVIRONMENT"
        '
        'RemMagnetPolarity
        '
        Me.RemMagnetPolarity.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.RemMagnetPolarity.ArrowColor = System.Drawing.Color.Black
        Me.RemMagnetPolarity.BindedControl = CType(resources.GetObject("RemMagnetPolarity.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.RemMagnetPolarity.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.RemMagnetPolarity.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.RemMagnetPolarity.ColumnNum = 1
        Me.RemMagnetPolarity.ColumnWidth = "200"
        Me.RemMagnetPolarity.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.RemMagnetPolarity.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.RemMagnetPolarity.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.RemMagnetPolarity.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.RemMagnetPolarity.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.RemMagnetPolarity.DisplayMember = "Text"
        Me.RemMagnetPolarity.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RemMagnetPolarity.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.RemMagnetPolarity.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.RemMagnetPolarity.DropDownForeColor = System.Drawing.Color.Black
        Me.RemMagnetPolarity.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.RemMagnetPolarity.DropDownWidth = 220
        Me.RemMagnetPolarity.GridLineColor = System.Drawing.Color.LightGray
        Me.RemMagnetPolarity.GridLineHorizontal = False
        Me.RemMagnetPolarity.GridLineVertical = False
        Me.RemMagnetPolarity.HighlightBorderColor = System.Drawing.Color.Blue
        Me.RemMagnetPolarity.HighlightBorderOnMouseEvents = True
        Me.RemMagnetPolarity.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.RemMagnetPolarity.Location = New System.Drawing.Point(594, 85)
        Me.RemMagnetPolarity.ManagingFastMouseMoving = True
        Me.RemMagnetPolarity.ManagingFastMouseMovingInterval = 30
        Me.RemMagnetPolarity.Name = "RemMagnetPolarity"
        Me.RemMagnetPolarity.NormalBorderColor = System.Drawing.Color.Black
        Me.RemMagnetPolarity.SelectedItem = Nothing
        Me.RemMagnetPolarity.SelectedValue = Nothing
        Me.RemMagnetPolarity.Size = New System.Drawing.Size(183, 21)
        Me.RemMagnetPolarity.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(402, 69)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(132, 13)
        Me.Label16.TabIndex = 101
        Me.Label16.Text = "Radiometric Age Type"
        '
        'RadiometricAgeType
        '
        Me.RadiometricAgeType.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.RadiometricAgeType.ArrowColor = System.Drawing.Color.Black
        Me.RadiometricAgeType.BindedControl = CType(resources.GetObject("RadiometricAgeType.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.RadiometricAgeType.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.RadiometricAgeType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.RadiometricAgeType.ColumnNum = 1
        Me.RadiometricAgeType.ColumnWidth = "200"
        Me.RadiometricAgeType.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.RadiometricAgeType.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.RadiometricAgeType.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.RadiometricAgeType.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.RadiometricAgeType.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.RadiometricAgeType.DisplayMember = "Text"
        Me.RadiometricAgeType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RadiometricAgeType.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.RadiometricAgeType.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.RadiometricAgeType.DropDownForeColor = System.Drawing.Color.Black
        Me.RadiometricAgeType.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.RadiometricAgeType.DropDownWidth = 220
        Me.RadiometricAgeType.GridLineColor = System.Drawing.Color.LightGray
        Me.RadiometricAgeType.GridLineHorizontal = False
        Me.RadiometricAgeType.GridLineVertical = False
        Me.RadiometricAgeType.HighlightBorderColor = System.Drawing.Color.Blue
        Me.RadiometricAgeType.HighlightBorderOnMouseEvents = True
        Me.RadiometricAgeType.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.RadiometricAgeType.Location = New System.Drawing.Point(405, 85)
        Me.RadiometricAgeType.ManagingFastMouseMoving = True
        Me.RadiometricAgeType.ManagingFastMouseMovingInterval = 30
        Me.RadiometricAgeType.Name = "RadiometricAgeType"
        Me.RadiometricAgeType.NormalBorderColor = System.Drawing.Color.Black
        Me.RadiometricAgeType.SelectedItem = Nothing
        Me.RadiometricAgeType.SelectedValue = Nothing
        Me.RadiometricAgeType.Size = New System.Drawing.Size(183, 21)
        Me.RadiometricAgeType.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(591, 69)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(124, 13)
        Me.Label17.TabIndex = 99
        Me.Label17.Text = "Rem Magnet Polarity"
        '
        'RadioAgePrefix
        '
        Me.RadioAgePrefix.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.RadioAgePrefix.ArrowColor = System.Drawing.Color.Black
        Me.RadioAgePrefix.BindedControl = CType(resources.GetObject("RadioAgePrefix.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.RadioAgePrefix.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.RadioAgePrefix.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.RadioAgePrefix.ColumnNum = 1
        Me.RadioAgePrefix.ColumnWidth = "200"
        Me.RadioAgePrefix.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.RadioAgePrefix.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.RadioAgePrefix.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.RadioAgePrefix.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.RadioAgePrefix.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.RadioAgePrefix.DisplayMember = "Text"
        Me.RadioAgePrefix.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RadioAgePrefix.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.RadioAgePrefix.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.RadioAgePrefix.DropDownForeColor = System.Drawing.Color.Black
        Me.RadioAgePrefix.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.RadioAgePrefix.DropDownWidth = 220
        Me.RadioAgePrefix.GridLineColor = System.Drawing.Color.LightGray
        Me.RadioAgePrefix.GridLineHorizontal = False
        Me.RadioAgePrefix.GridLineVertical = False
        Me.RadioAgePrefix.HighlightBorderColor = System.Drawing.Color.Blue
        Me.RadioAgePrefix.HighlightBorderOnMouseEvents = True
        Me.RadioAgePrefix.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.RadioAgePrefix.Location = New System.Drawing.Point(217, 85)
        Me.RadioAgePrefix.ManagingFastMouseMoving = True
        Me.RadioAgePrefix.ManagingFastMouseMovingInterval = 30
        Me.RadioAgePrefix.Name = "RadioAgePrefix"
        Me.RadioAgePrefix.NormalBorderColor = System.Drawing.Color.Black
        Me.RadioAgePrefix.SelectedItem = Nothing
        Me.RadioAgePrefix.SelectedValue = Nothing
        Me.RadioAgePrefix.Size = New System.Drawing.Size(183, 21)
        Me.RadioAgePrefix.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(218, 69)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(102, 13)
        Me.Label18.TabIndex = 97
        Me.Label18.Text = "Radio Age Prefix"
        '
        'AgeCertainty
        '
        Me.AgeCertainty.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.AgeCertainty.ArrowColor = System.Drawing.Color.Black
        Me.AgeCertainty.BindedControl = CType(resources.GetObject("AgeCertainty.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.AgeCertainty.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.AgeCertainty.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.AgeCertainty.ColumnNum = 1
        Me.AgeCertainty.ColumnWidth = "200"
        Me.AgeCertainty.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.AgeCertainty.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.AgeCertainty.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.AgeCertainty.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.AgeCertainty.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.AgeCertainty.DisplayMember = "Text"
        Me.AgeCertainty.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AgeCertainty.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.AgeCertainty.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.AgeCertainty.DropDownForeColor = System.Drawing.Color.Black
        Me.AgeCertainty.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.AgeCertainty.DropDownWidth = 220
        Me.AgeCertainty.GridLineColor = System.Drawing.Color.LightGray
        Me.AgeCertainty.GridLineHorizontal = False
        Me.AgeCertainty.GridLineVertical = False
        Me.AgeCertainty.HighlightBorderColor = System.Drawing.Color.Blue
        Me.AgeCertainty.HighlightBorderOnMouseEvents = True
        Me.AgeCertainty.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.AgeCertainty.Location = New System.Drawing.Point(27, 85)
        Me.AgeCertainty.ManagingFastMouseMoving = True
        Me.AgeCertainty.ManagingFastMouseMovingInterval = 30
        Me.AgeCertainty.Name = "AgeCertainty"
        Me.AgeCertainty.NormalBorderColor = System.Drawing.Color.Black
        Me.AgeCertainty.SelectedItem = Nothing
        Me.AgeCertainty.SelectedValue = Nothing
        Me.AgeCertainty.Size = New System.Drawing.Size(183, 21)
        Me.AgeCertainty.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(24, 69)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(83, 13)
        Me.Label19.TabIndex = 95
        Me.Label19.Text = "Age Certainty"
        '
        'StratAgeRelation
        '
        Me.StratAgeRelation.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.StratAgeRelation.ArrowColor = System.Drawing.Color.Black
        Me.StratAgeRelation.BindedControl = CType(resources.GetObject("StratAgeRelation.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.StratAgeRelation.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.StratAgeRelation.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.StratAgeRelation.ColumnNum = 1
        Me.StratAgeRelation.ColumnWidth = "200"
        Me.StratAgeRelation.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.StratAgeRelation.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.StratAgeRelation.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.StratAgeRelation.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.StratAgeRelation.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.StratAgeRelation.DisplayMember = "Text"
        Me.StratAgeRelation.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.StratAgeRelation.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.StratAgeRelation.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.StratAgeRelation.DropDownForeColor = System.Drawing.Color.Black
        Me.StratAgeRelation.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.StratAgeRelation.DropDownWidth = 220
        Me.StratAgeRelation.GridLineColor = System.Drawing.Color.LightGray
        Me.StratAgeRelation.GridLineHorizontal = False
        Me.StratAgeRelation.GridLineVertical = False
        Me.StratAgeRelation.HighlightBorderColor = System.Drawing.Color.Blue
        Me.StratAgeRelation.HighlightBorderOnMouseEvents = True
        Me.StratAgeRelation.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.StratAgeRelation.Location = New System.Drawing.Point(785, 48)
        Me.StratAgeRelation.ManagingFastMouseMoving = True
        Me.StratAgeRelation.ManagingFastMouseMovingInterval = 30
        Me.StratAgeRelation.Name = "StratAgeRelation"
        Me.StratAgeRelation.NormalBorderColor = System.Drawing.Color.Black
        Me.StratAgeRelation.SelectedItem = Nothing
        Me.StratAgeRelation.SelectedValue = Nothing
        Me.StratAgeRelation.Size = New System.Drawing.Size(183, 21)
        Me.StratAgeRelation.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(782, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(111, 13)
        Me.Label15.TabIndex = 93
        Me.Label15.Text = "Strat Age Relation"
        '
        'QueriedMaxStrat
        '
        Me.QueriedMaxStrat.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.QueriedMaxStrat.ArrowColor = System.Drawing.Color.Black
        Me.QueriedMaxStrat.BindedControl = CType(resources.GetObject("QueriedMaxStrat.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.QueriedMaxStrat.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.QueriedMaxStrat.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.QueriedMaxStrat.ColumnNum = 1
        Me.QueriedMaxStrat.ColumnWidth = "200"
        Me.QueriedMaxStrat.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.QueriedMaxStrat.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.QueriedMaxStrat.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.QueriedMaxStrat.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.QueriedMaxStrat.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.QueriedMaxStrat.DisplayMember = "Text"
        Me.QueriedMaxStrat.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.QueriedMaxStrat.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.QueriedMaxStrat.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.QueriedMaxStrat.DropDownForeColor = System.Drawing.Color.Black
        Me.QueriedMaxStrat.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.QueriedMaxStrat.DropDownWidth = 220
        Me.QueriedMaxStrat.GridLineColor = System.Drawing.Color.LightGray
        Me.QueriedMaxStrat.GridLineHorizontal = False
        Me.QueriedMaxStrat.GridLineVertical = False
        Me.QueriedMaxStrat.HighlightBorderColor = System.Drawing.Color.Blue
        Me.QueriedMaxStrat.HighlightBorderOnMouseEvents = True
        Me.QueriedMaxStrat.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.QueriedMaxStrat.Location = New System.Drawing.Point(596, 48)
        Me.QueriedMaxStrat.ManagingFastMouseMoving = True
        Me.QueriedMaxStrat.ManagingFastMouseMovingInterval = 30
        Me.QueriedMaxStrat.Name = "QueriedMaxStrat"
        Me.QueriedMaxStrat.NormalBorderColor = System.Drawing.Color.Black
        Me.QueriedMaxStrat.SelectedItem = Nothing
        Me.QueriedMaxStrat.SelectedValue = Nothing
        Me.QueriedMaxStrat.Size = New System.Drawing.Size(183, 21)
        Me.QueriedMaxStrat.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(402, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(106, 13)
        Me.Label14.TabIndex = 91
        Me.Label14.Text = "Queried Min Strat"
        '
        'QueriedMinStrat
        '
        Me.QueriedMinStrat.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.QueriedMinStrat.ArrowColor = System.Drawing.Color.Black
        Me.QueriedMinStrat.BindedControl = CType(resources.GetObject("QueriedMinStrat.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.QueriedMinStrat.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.QueriedMinStrat.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.QueriedMinStrat.ColumnNum = 1
        Me.QueriedMinStrat.ColumnWidth = "200"
        Me.QueriedMinStrat.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.QueriedMinStrat.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.QueriedMinStrat.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.QueriedMinStrat.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.QueriedMinStrat.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.QueriedMinStrat.DisplayMember = "Text"
        Me.QueriedMinStrat.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.QueriedMinStrat.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.QueriedMinStrat.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.QueriedMinStrat.DropDownForeColor = System.Drawing.Color.Black
        Me.QueriedMinStrat.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.QueriedMinStrat.DropDownWidth = 220
        Me.QueriedMinStrat.GridLineColor = System.Drawing.Color.LightGray
        Me.QueriedMinStrat.GridLineHorizontal = False
        Me.QueriedMinStrat.GridLineVertical = False
        Me.QueriedMinStrat.HighlightBorderColor = System.Drawing.Color.Blue
        Me.QueriedMinStrat.HighlightBorderOnMouseEvents = True
        Me.QueriedMinStrat.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.QueriedMinStrat.Location = New System.Drawing.Point(405, 48)
        Me.QueriedMinStrat.ManagingFastMouseMoving = True
        Me.QueriedMinStrat.ManagingFastMouseMovingInterval = 30
        Me.QueriedMinStrat.Name = "QueriedMinStrat"
        Me.QueriedMinStrat.NormalBorderColor = System.Drawing.Color.Black
        Me.QueriedMinStrat.SelectedItem = Nothing
        Me.QueriedMinStrat.SelectedValue = Nothing
        Me.QueriedMinStrat.Size = New System.Drawing.Size(183, 21)
        Me.QueriedMinStrat.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(593, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 13)
        Me.Label13.TabIndex = 89
        Me.Label13.Text = "Queried Max Strat"
        '
        'MaximumStratAge
        '
        Me.MaximumStratAge.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MaximumStratAge.ArrowColor = System.Drawing.Color.Black
        Me.MaximumStratAge.BindedControl = CType(resources.GetObject("MaximumStratAge.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MaximumStratAge.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MaximumStratAge.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MaximumStratAge.ColumnNum = 1
        Me.MaximumStratAge.ColumnWidth = "200"
        Me.MaximumStratAge.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MaximumStratAge.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MaximumStratAge.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MaximumStratAge.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MaximumStratAge.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MaximumStratAge.DisplayMember = "Text"
        Me.MaximumStratAge.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MaximumStratAge.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MaximumStratAge.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MaximumStratAge.DropDownForeColor = System.Drawing.Color.Black
        Me.MaximumStratAge.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MaximumStratAge.DropDownWidth = 220
        Me.MaximumStratAge.GridLineColor = System.Drawing.Color.LightGray
        Me.MaximumStratAge.GridLineHorizontal = False
        Me.MaximumStratAge.GridLineVertical = False
        Me.MaximumStratAge.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MaximumStratAge.HighlightBorderOnMouseEvents = True
        Me.MaximumStratAge.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MaximumStratAge.Location = New System.Drawing.Point(216, 48)
        Me.MaximumStratAge.ManagingFastMouseMoving = True
        Me.MaximumStratAge.ManagingFastMouseMovingInterval = 30
        Me.MaximumStratAge.Name = "MaximumStratAge"
        Me.MaximumStratAge.NormalBorderColor = System.Drawing.Color.Black
        Me.MaximumStratAge.SelectedItem = Nothing
        Me.MaximumStratAge.SelectedValue = Nothing
        Me.MaximumStratAge.Size = New System.Drawing.Size(183, 21)
        Me.MaximumStratAge.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(217, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(115, 13)
        Me.Label12.TabIndex = 87
        Me.Label12.Text = "Maximum Strat Age"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(25, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 86
        Me.Label11.Text = "AGE"
        '
        'MinimumStratAge
        '
        Me.MinimumStratAge.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MinimumStratAge.ArrowColor = System.Drawing.Color.Black
        Me.MinimumStratAge.BindedControl = CType(resources.GetObject("MinimumStratAge.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MinimumStratAge.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MinimumStratAge.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MinimumStratAge.ColumnNum = 1
        Me.MinimumStratAge.ColumnWidth = "200"
        Me.MinimumStratAge.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MinimumStratAge.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MinimumStratAge.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MinimumStratAge.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MinimumStratAge.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MinimumStratAge.DisplayMember = "Text"
        Me.MinimumStratAge.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MinimumStratAge.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MinimumStratAge.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MinimumStratAge.DropDownForeColor = System.Drawing.Color.Black
        Me.MinimumStratAge.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MinimumStratAge.DropDownWidth = 220
        Me.MinimumStratAge.GridLineColor = System.Drawing.Color.LightGray
        Me.MinimumStratAge.GridLineHorizontal = False
        Me.MinimumStratAge.GridLineVertical = False
        Me.MinimumStratAge.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MinimumStratAge.HighlightBorderOnMouseEvents = True
        Me.MinimumStratAge.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MinimumStratAge.Location = New System.Drawing.Point(27, 48)
        Me.MinimumStratAge.ManagingFastMouseMoving = True
        Me.MinimumStratAge.ManagingFastMouseMovingInterval = 30
        Me.MinimumStratAge.Name = "MinimumStratAge"
        Me.MinimumStratAge.NormalBorderColor = System.Drawing.Color.Black
        Me.MinimumStratAge.SelectedItem = Nothing
        Me.MinimumStratAge.SelectedValue = Nothing
        Me.MinimumStratAge.Size = New System.Drawing.Size(183, 21)
        Me.MinimumStratAge.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(24, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 13)
        Me.Label10.TabIndex = 84
        Me.Label10.Text = "Minimum Strat Age"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cmdClear3)
        Me.TabPage3.Controls.Add(Me.cmdSearch3)
        Me.TabPage3.Controls.Add(Me.Label72)
        Me.TabPage3.Controls.Add(Me.GeneralCompModifier)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.AlterationModifier)
        Me.TabPage3.Controls.Add(Me.Label74)
        Me.TabPage3.Controls.Add(Me.BackgroundFillingCompModifier)
        Me.TabPage3.Controls.Add(Me.Label75)
        Me.TabPage3.Controls.Add(Me.PiecesCrystalsClastsModifier)
        Me.TabPage3.Controls.Add(Me.GeneralCompositionTerms)
        Me.TabPage3.Controls.Add(Me.Label76)
        Me.TabPage3.Controls.Add(Me.PostDepositionProcessComposition)
        Me.TabPage3.Controls.Add(Me.Label77)
        Me.TabPage3.Controls.Add(Me.OpenSpaceFillingComposition)
        Me.TabPage3.Controls.Add(Me.Label78)
        Me.TabPage3.Controls.Add(Me.PiecesCrystalsClasts)
        Me.TabPage3.Controls.Add(Me.Label79)
        Me.TabPage3.Controls.Add(Me.Label71)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.GeneralTextureTermsModifier)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Controls.Add(Me.VoidsSizeandShapeModifier)
        Me.TabPage3.Controls.Add(Me.Label68)
        Me.TabPage3.Controls.Add(Me.CrystalGrainsSizeShapeModifier)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.PostDepositionProcessModifier)
        Me.TabPage3.Controls.Add(Me.GeneralTextureTerms)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.VoidsSizeandShape)
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Controls.Add(Me.CrystalGrainsSizeShape)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.PostDepositionProcessAmount)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(971, 462)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Hand Sample Texture / Lithology Mineral Comp"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cmdClear3
        '
        Me.cmdClear3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear3.Image = CType(resources.GetObject("cmdClear3.Image"), System.Drawing.Image)
        Me.cmdClear3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClear3.Location = New System.Drawing.Point(806, 384)
        Me.cmdClear3.Name = "cmdClear3"
        Me.cmdClear3.Size = New System.Drawing.Size(119, 23)
        Me.cmdClear3.TabIndex = 158
        Me.cmdClear3.Text = "C&lear Criteria"
        Me.cmdClear3.UseVisualStyleBackColor = True
        '
        'cmdSearch3
        '
        Me.cmdSearch3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch3.Image = CType(resources.GetObject("cmdSearch3.Image"), System.Drawing.Image)
        Me.cmdSearch3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSearch3.Location = New System.Drawing.Point(681, 384)
        Me.cmdSearch3.Name = "cmdSearch3"
        Me.cmdSearch3.Size = New System.Drawing.Size(119, 23)
        Me.cmdSearch3.TabIndex = 157
        Me.cmdSearch3.Text = "&Search"
        Me.cmdSearch3.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Red
        Me.Label72.Location = New System.Drawing.Point(452, 280)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(73, 13)
        Me.Label72.TabIndex = 140
        Me.Label72.Text = "GC Modifier"
        '
        'GeneralCompModifier
        '
        Me.GeneralCompModifier.AcceptsReturn = True
        Me.GeneralCompModifier.Location = New System.Drawing.Point(560, 273)
        Me.GeneralCompModifier.Name = "GeneralCompModifier"
        Me.GeneralCompModifier.Size = New System.Drawing.Size(115, 20)
        Me.GeneralCompModifier.TabIndex = 15
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Green
        Me.Label73.Location = New System.Drawing.Point(452, 250)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(89, 13)
        Me.Label73.TabIndex = 138
        Me.Label73.Text = "PDPC Modifier"
        '
        'AlterationModifier
        '
        Me.AlterationModifier.Location = New System.Drawing.Point(560, 247)
        Me.AlterationModifier.Name = "AlterationModifier"
        Me.AlterationModifier.Size = New System.Drawing.Size(115, 20)
        Me.AlterationModifier.TabIndex = 13
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label74.Location = New System.Drawing.Point(451, 224)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(80, 13)
        Me.Label74.TabIndex = 136
        Me.Label74.Text = "OSF Modifier"
        '
        'BackgroundFillingCompModifier
        '
        Me.BackgroundFillingCompModifier.Location = New System.Drawing.Point(560, 221)
        Me.BackgroundFillingCompModifier.Name = "BackgroundFillingCompModifier"
        Me.BackgroundFillingCompModifier.Size = New System.Drawing.Size(115, 20)
        Me.BackgroundFillingCompModifier.TabIndex = 11
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(451, 200)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(80, 13)
        Me.Label75.TabIndex = 134
        Me.Label75.Text = "PCC Modifier"
        '
        'PiecesCrystalsClastsModifier
        '
        Me.PiecesCrystalsClastsModifier.Location = New System.Drawing.Point(560, 193)
        Me.PiecesCrystalsClastsModifier.Name = "PiecesCrystalsClastsModifier"
        Me.PiecesCrystalsClastsModifier.Size = New System.Drawing.Size(115, 20)
        Me.PiecesCrystalsClastsModifier.TabIndex = 9
        '
        'GeneralCompositionTerms
        '
        Me.GeneralCompositionTerms.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.GeneralCompositionTerms.ArrowColor = System.Drawing.Color.Black
        Me.GeneralCompositionTerms.BindedControl = CType(resources.GetObject("GeneralCompositionTerms.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.GeneralCompositionTerms.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.GeneralCompositionTerms.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.GeneralCompositionTerms.ColumnNum = 1
        Me.GeneralCompositionTerms.ColumnWidth = "200"
        Me.GeneralCompositionTerms.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.GeneralCompositionTerms.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.GeneralCompositionTerms.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.GeneralCompositionTerms.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.GeneralCompositionTerms.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.GeneralCompositionTerms.DisplayMember = "Text"
        Me.GeneralCompositionTerms.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GeneralCompositionTerms.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GeneralCompositionTerms.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.GeneralCompositionTerms.DropDownForeColor = System.Drawing.Color.Black
        Me.GeneralCompositionTerms.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.GeneralCompositionTerms.DropDownWidth = 220
        Me.GeneralCompositionTerms.GridLineColor = System.Drawing.Color.LightGray
        Me.GeneralCompositionTerms.GridLineHorizontal = False
        Me.GeneralCompositionTerms.GridLineVertical = False
        Me.GeneralCompositionTerms.HighlightBorderColor = System.Drawing.Color.Blue
        Me.GeneralCompositionTerms.HighlightBorderOnMouseEvents = True
        Me.GeneralCompositionTerms.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.GeneralCompositionTerms.Location = New System.Drawing.Point(245, 273)
        Me.GeneralCompositionTerms.ManagingFastMouseMoving = True
        Me.GeneralCompositionTerms.ManagingFastMouseMovingInterval = 30
        Me.GeneralCompositionTerms.Name = "GeneralCompositionTerms"
        Me.GeneralCompositionTerms.NormalBorderColor = System.Drawing.Color.Black
        Me.GeneralCompositionTerms.SelectedItem = Nothing
        Me.GeneralCompositionTerms.SelectedValue = Nothing
        Me.GeneralCompositionTerms.Size = New System.Drawing.Size(183, 21)
        Me.GeneralCompositionTerms.TabIndex = 14
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Red
        Me.Label76.Location = New System.Drawing.Point(22, 282)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(161, 13)
        Me.Label76.TabIndex = 131
        Me.Label76.Text = "General Composition Terms"
        '
        'PostDepositionProcessComposition
        '
        Me.PostDepositionProcessComposition.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.PostDepositionProcessComposition.ArrowColor = System.Drawing.Color.Black
        Me.PostDepositionProcessComposition.BindedControl = CType(resources.GetObject("PostDepositionProcessComposition.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.PostDepositionProcessComposition.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.PostDepositionProcessComposition.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.PostDepositionProcessComposition.ColumnNum = 1
        Me.PostDepositionProcessComposition.ColumnWidth = "200"
        Me.PostDepositionProcessComposition.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.PostDepositionProcessComposition.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.PostDepositionProcessComposition.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.PostDepositionProcessComposition.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.PostDepositionProcessComposition.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.PostDepositionProcessComposition.DisplayMember = "Text"
        Me.PostDepositionProcessComposition.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PostDepositionProcessComposition.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.PostDepositionProcessComposition.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PostDepositionProcessComposition.DropDownForeColor = System.Drawing.Color.Black
        Me.PostDepositionProcessComposition.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.PostDepositionProcessComposition.DropDownWidth = 220
        Me.PostDepositionProcessComposition.GridLineColor = System.Drawing.Color.LightGray
        Me.PostDepositionProcessComposition.GridLineHorizontal = False
        Me.PostDepositionProcessComposition.GridLineVertical = False
        Me.PostDepositionProcessComposition.HighlightBorderColor = System.Drawing.Color.Blue
        Me.PostDepositionProcessComposition.HighlightBorderOnMouseEvents = True
        Me.PostDepositionProcessComposition.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.PostDepositionProcessComposition.Location = New System.Drawing.Point(245, 247)
        Me.PostDepositionProcessComposition.ManagingFastMouseMoving = True
        Me.PostDepositionProcessComposition.ManagingFastMouseMovingInterval = 30
        Me.PostDepositionProcessComposition.Name = "PostDepositionProcessComposition"
        Me.PostDepositionProcessComposition.NormalBorderColor = System.Drawing.Color.Black
        Me.PostDepositionProcessComposition.SelectedItem = Nothing
        Me.PostDepositionProcessComposition.SelectedValue = Nothing
        Me.PostDepositionProcessComposition.Size = New System.Drawing.Size(183, 21)
        Me.PostDepositionProcessComposition.TabIndex = 12
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Green
        Me.Label77.Location = New System.Drawing.Point(22, 255)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(217, 13)
        Me.Label77.TabIndex = 129
        Me.Label77.Text = "Post Deposition Process Composition"
        '
        'OpenSpaceFillingComposition
        '
        Me.OpenSpaceFillingComposition.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.OpenSpaceFillingComposition.ArrowColor = System.Drawing.Color.Black
        Me.OpenSpaceFillingComposition.BindedControl = CType(resources.GetObject("OpenSpaceFillingComposition.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.OpenSpaceFillingComposition.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.OpenSpaceFillingComposition.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.OpenSpaceFillingComposition.ColumnNum = 1
        Me.OpenSpaceFillingComposition.ColumnWidth = "200"
        Me.OpenSpaceFillingComposition.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.OpenSpaceFillingComposition.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.OpenSpaceFillingComposition.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.OpenSpaceFillingComposition.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.OpenSpaceFillingComposition.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.OpenSpaceFillingComposition.DisplayMember = "Text"
        Me.OpenSpaceFillingComposition.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OpenSpaceFillingComposition.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.OpenSpaceFillingComposition.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.OpenSpaceFillingComposition.DropDownForeColor = System.Drawing.Color.Black
        Me.OpenSpaceFillingComposition.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.OpenSpaceFillingComposition.DropDownWidth = 220
        Me.OpenSpaceFillingComposition.GridLineColor = System.Drawing.Color.LightGray
        Me.OpenSpaceFillingComposition.GridLineHorizontal = False
        Me.OpenSpaceFillingComposition.GridLineVertical = False
        Me.OpenSpaceFillingComposition.HighlightBorderColor = System.Drawing.Color.Blue
        Me.OpenSpaceFillingComposition.HighlightBorderOnMouseEvents = True
        Me.OpenSpaceFillingComposition.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.OpenSpaceFillingComposition.Location = New System.Drawing.Point(245, 220)
        Me.OpenSpaceFillingComposition.ManagingFastMouseMoving = True
        Me.OpenSpaceFillingComposition.ManagingFastMouseMovingInterval = 30
        Me.OpenSpaceFillingComposition.Name = "OpenSpaceFillingComposition"
        Me.OpenSpaceFillingComposition.NormalBorderColor = System.Drawing.Color.Black
        Me.OpenSpaceFillingComposition.SelectedItem = Nothing
        Me.OpenSpaceFillingComposition.SelectedValue = Nothing
        Me.OpenSpaceFillingComposition.Size = New System.Drawing.Size(183, 21)
        Me.OpenSpaceFillingComposition.TabIndex = 10
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label78.Location = New System.Drawing.Point(22, 228)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(186, 13)
        Me.Label78.TabIndex = 127
        Me.Label78.Text = "Open Space Filling Composition"
        '
        'PiecesCrystalsClasts
        '
        Me.PiecesCrystalsClasts.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.PiecesCrystalsClasts.ArrowColor = System.Drawing.Color.Black
        Me.PiecesCrystalsClasts.BindedControl = CType(resources.GetObject("PiecesCrystalsClasts.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.PiecesCrystalsClasts.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.PiecesCrystalsClasts.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.PiecesCrystalsClasts.ColumnNum = 1
        Me.PiecesCrystalsClasts.ColumnWidth = "200"
        Me.PiecesCrystalsClasts.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.PiecesCrystalsClasts.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.PiecesCrystalsClasts.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.PiecesCrystalsClasts.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.PiecesCrystalsClasts.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.PiecesCrystalsClasts.DisplayMember = "Text"
        Me.PiecesCrystalsClasts.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PiecesCrystalsClasts.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.PiecesCrystalsClasts.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PiecesCrystalsClasts.DropDownForeColor = System.Drawing.Color.Black
        Me.PiecesCrystalsClasts.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.PiecesCrystalsClasts.DropDownWidth = 220
        Me.PiecesCrystalsClasts.GridLineColor = System.Drawing.Color.LightGray
        Me.PiecesCrystalsClasts.GridLineHorizontal = False
        Me.PiecesCrystalsClasts.GridLineVertical = False
        Me.PiecesCrystalsClasts.HighlightBorderColor = System.Drawing.Color.Blue
        Me.PiecesCrystalsClasts.HighlightBorderOnMouseEvents = True
        Me.PiecesCrystalsClasts.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.PiecesCrystalsClasts.Location = New System.Drawing.Point(245, 193)
        Me.PiecesCrystalsClasts.ManagingFastMouseMoving = True
        Me.PiecesCrystalsClasts.ManagingFastMouseMovingInterval = 30
        Me.PiecesCrystalsClasts.Name = "PiecesCrystalsClasts"
        Me.PiecesCrystalsClasts.NormalBorderColor = System.Drawing.Color.Black
        Me.PiecesCrystalsClasts.SelectedItem = Nothing
        Me.PiecesCrystalsClasts.SelectedValue = Nothing
        Me.PiecesCrystalsClasts.Size = New System.Drawing.Size(183, 21)
        Me.PiecesCrystalsClasts.TabIndex = 8
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(22, 201)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(135, 13)
        Me.Label79.TabIndex = 125
        Me.Label79.Text = "Pieces Crystals Clasts "
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(23, 173)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(226, 13)
        Me.Label71.TabIndex = 124
        Me.Label71.Text = "LITHOLOGY MINERAL COMPOSITION"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Red
        Me.Label70.Location = New System.Drawing.Point(451, 119)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(73, 13)
        Me.Label70.TabIndex = 123
        Me.Label70.Text = "GT Modifier"
        '
        'GeneralTextureTermsModifier
        '
        Me.GeneralTextureTermsModifier.Location = New System.Drawing.Point(560, 112)
        Me.GeneralTextureTermsModifier.Name = "GeneralTextureTermsModifier"
        Me.GeneralTextureTermsModifier.Size = New System.Drawing.Size(115, 20)
        Me.GeneralTextureTermsModifier.TabIndex = 7
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Green
        Me.Label69.Location = New System.Drawing.Point(451, 93)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(80, 13)
        Me.Label69.TabIndex = 121
        Me.Label69.Text = "VSS Modifier"
        '
        'VoidsSizeandShapeModifier
        '
        Me.VoidsSizeandShapeModifier.Location = New System.Drawing.Point(560, 86)
        Me.VoidsSizeandShapeModifier.Name = "VoidsSizeandShapeModifier"
        Me.VoidsSizeandShapeModifier.Size = New System.Drawing.Size(115, 20)
        Me.VoidsSizeandShapeModifier.TabIndex = 5
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label68.Location = New System.Drawing.Point(451, 67)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(81, 13)
        Me.Label68.TabIndex = 119
        Me.Label68.Text = "CGS Modifier"
        '
        'CrystalGrainsSizeShapeModifier
        '
        Me.CrystalGrainsSizeShapeModifier.Location = New System.Drawing.Point(560, 60)
        Me.CrystalGrainsSizeShapeModifier.Name = "CrystalGrainsSizeShapeModifier"
        Me.CrystalGrainsSizeShapeModifier.Size = New System.Drawing.Size(115, 20)
        Me.CrystalGrainsSizeShapeModifier.TabIndex = 3
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(451, 39)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(89, 13)
        Me.Label67.TabIndex = 117
        Me.Label67.Text = "PDPA Modifier"
        '
        'PostDepositionProcessModifier
        '
        Me.PostDepositionProcessModifier.Location = New System.Drawing.Point(560, 32)
        Me.PostDepositionProcessModifier.Name = "PostDepositionProcessModifier"
        Me.PostDepositionProcessModifier.Size = New System.Drawing.Size(115, 20)
        Me.PostDepositionProcessModifier.TabIndex = 1
        '
        'GeneralTextureTerms
        '
        Me.GeneralTextureTerms.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.GeneralTextureTerms.ArrowColor = System.Drawing.Color.Black
        Me.GeneralTextureTerms.BindedControl = CType(resources.GetObject("GeneralTextureTerms.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.GeneralTextureTerms.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.GeneralTextureTerms.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.GeneralTextureTerms.ColumnNum = 1
        Me.GeneralTextureTerms.ColumnWidth = "200"
        Me.GeneralTextureTerms.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.GeneralTextureTerms.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.GeneralTextureTerms.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.GeneralTextureTerms.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.GeneralTextureTerms.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.GeneralTextureTerms.DisplayMember = "Text"
        Me.GeneralTextureTerms.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GeneralTextureTerms.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GeneralTextureTerms.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.GeneralTextureTerms.DropDownForeColor = System.Drawing.Color.Black
        Me.GeneralTextureTerms.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.GeneralTextureTerms.DropDownWidth = 220
        Me.GeneralTextureTerms.GridLineColor = System.Drawing.Color.LightGray
        Me.GeneralTextureTerms.GridLineHorizontal = False
        Me.GeneralTextureTerms.GridLineVertical = False
        Me.GeneralTextureTerms.HighlightBorderColor = System.Drawing.Color.Blue
        Me.GeneralTextureTerms.HighlightBorderOnMouseEvents = True
        Me.GeneralTextureTerms.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.GeneralTextureTerms.Location = New System.Drawing.Point(245, 112)
        Me.GeneralTextureTerms.ManagingFastMouseMoving = True
        Me.GeneralTextureTerms.ManagingFastMouseMovingInterval = 30
        Me.GeneralTextureTerms.Name = "GeneralTextureTerms"
        Me.GeneralTextureTerms.NormalBorderColor = System.Drawing.Color.Black
        Me.GeneralTextureTerms.SelectedItem = Nothing
        Me.GeneralTextureTerms.SelectedValue = Nothing
        Me.GeneralTextureTerms.Size = New System.Drawing.Size(183, 21)
        Me.GeneralTextureTerms.TabIndex = 6
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Red
        Me.Label66.Location = New System.Drawing.Point(22, 121)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(136, 13)
        Me.Label66.TabIndex = 94
        Me.Label66.Text = "General Texture Terms"
        '
        'VoidsSizeandShape
        '
        Me.VoidsSizeandShape.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.VoidsSizeandShape.ArrowColor = System.Drawing.Color.Black
        Me.VoidsSizeandShape.BindedControl = CType(resources.GetObject("VoidsSizeandShape.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.VoidsSizeandShape.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.VoidsSizeandShape.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.VoidsSizeandShape.ColumnNum = 1
        Me.VoidsSizeandShape.ColumnWidth = "200"
        Me.VoidsSizeandShape.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.VoidsSizeandShape.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.VoidsSizeandShape.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.VoidsSizeandShape.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.VoidsSizeandShape.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.VoidsSizeandShape.DisplayMember = "Text"
        Me.VoidsSizeandShape.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.VoidsSizeandShape.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.VoidsSizeandShape.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.VoidsSizeandShape.DropDownForeColor = System.Drawing.Color.Black
        Me.VoidsSizeandShape.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.VoidsSizeandShape.DropDownWidth = 220
        Me.VoidsSizeandShape.GridLineColor = System.Drawing.Color.LightGray
        Me.VoidsSizeandShape.GridLineHorizontal = False
        Me.VoidsSizeandShape.GridLineVertical = False
        Me.VoidsSizeandShape.HighlightBorderColor = System.Drawing.Color.Blue
        Me.VoidsSizeandShape.HighlightBorderOnMouseEvents = True
        Me.VoidsSizeandShape.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.VoidsSizeandShape.Location = New System.Drawing.Point(245, 86)
        Me.VoidsSizeandShape.ManagingFastMouseMoving = True
        Me.VoidsSizeandShape.ManagingFastMouseMovingInterval = 30
        Me.VoidsSizeandShape.Name = "VoidsSizeandShape"
        Me.VoidsSizeandShape.NormalBorderColor = System.Drawing.Color.Black
        Me.VoidsSizeandShape.SelectedItem = Nothing
        Me.VoidsSizeandShape.SelectedValue = Nothing
        Me.VoidsSizeandShape.Size = New System.Drawing.Size(183, 21)
        Me.VoidsSizeandShape.TabIndex = 4
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Green
        Me.Label65.Location = New System.Drawing.Point(22, 94)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(131, 13)
        Me.Label65.TabIndex = 92
        Me.Label65.Text = "Voids Size and Shape"
        '
        'CrystalGrainsSizeShape
        '
        Me.CrystalGrainsSizeShape.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.CrystalGrainsSizeShape.ArrowColor = System.Drawing.Color.Black
        Me.CrystalGrainsSizeShape.BindedControl = CType(resources.GetObject("CrystalGrainsSizeShape.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.CrystalGrainsSizeShape.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.CrystalGrainsSizeShape.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.CrystalGrainsSizeShape.ColumnNum = 1
        Me.CrystalGrainsSizeShape.ColumnWidth = "200"
        Me.CrystalGrainsSizeShape.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.CrystalGrainsSizeShape.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.CrystalGrainsSizeShape.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CrystalGrainsSizeShape.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.CrystalGrainsSizeShape.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.CrystalGrainsSizeShape.DisplayMember = "Text"
        Me.CrystalGrainsSizeShape.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CrystalGrainsSizeShape.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.CrystalGrainsSizeShape.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.CrystalGrainsSizeShape.DropDownForeColor = System.Drawing.Color.Black
        Me.CrystalGrainsSizeShape.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.CrystalGrainsSizeShape.DropDownWidth = 220
        Me.CrystalGrainsSizeShape.GridLineColor = System.Drawing.Color.LightGray
        Me.CrystalGrainsSizeShape.GridLineHorizontal = False
        Me.CrystalGrainsSizeShape.GridLineVertical = False
        Me.CrystalGrainsSizeShape.HighlightBorderColor = System.Drawing.Color.Blue
        Me.CrystalGrainsSizeShape.HighlightBorderOnMouseEvents = True
        Me.CrystalGrainsSizeShape.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.CrystalGrainsSizeShape.Location = New System.Drawing.Point(245, 59)
        Me.CrystalGrainsSizeShape.ManagingFastMouseMoving = True
        Me.CrystalGrainsSizeShape.ManagingFastMouseMovingInterval = 30
        Me.CrystalGrainsSizeShape.Name = "CrystalGrainsSizeShape"
        Me.CrystalGrainsSizeShape.NormalBorderColor = System.Drawing.Color.Black
        Me.CrystalGrainsSizeShape.SelectedItem = Nothing
        Me.CrystalGrainsSizeShape.SelectedValue = Nothing
        Me.CrystalGrainsSizeShape.Size = New System.Drawing.Size(183, 21)
        Me.CrystalGrainsSizeShape.TabIndex = 2
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label64.Location = New System.Drawing.Point(22, 67)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(153, 13)
        Me.Label64.TabIndex = 90
        Me.Label64.Text = "Crystal Grains Size Shape"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(23, 20)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(157, 13)
        Me.Label62.TabIndex = 89
        Me.Label62.Text = "HAND SAMPLE TEXTURE"
        '
        'PostDepositionProcessAmount
        '
        Me.PostDepositionProcessAmount.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.PostDepositionProcessAmount.ArrowColor = System.Drawing.Color.Black
        Me.PostDepositionProcessAmount.BindedControl = CType(resources.GetObject("PostDepositionProcessAmount.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.PostDepositionProcessAmount.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.PostDepositionProcessAmount.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.PostDepositionProcessAmount.ColumnNum = 1
        Me.PostDepositionProcessAmount.ColumnWidth = "200"
        Me.PostDepositionProcessAmount.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.PostDepositionProcessAmount.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.PostDepositionProcessAmount.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.PostDepositionProcessAmount.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.PostDepositionProcessAmount.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.PostDepositionProcessAmount.DisplayMember = "Text"
        Me.PostDepositionProcessAmount.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PostDepositionProcessAmount.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.PostDepositionProcessAmount.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PostDepositionProcessAmount.DropDownForeColor = System.Drawing.Color.Black
        Me.PostDepositionProcessAmount.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.PostDepositionProcessAmount.DropDownWidth = 220
        Me.PostDepositionProcessAmount.GridLineColor = System.Drawing.Color.LightGray
        Me.PostDepositionProcessAmount.GridLineHorizontal = False
        Me.PostDepositionProcessAmount.GridLineVertical = False
        Me.PostDepositionProcessAmount.HighlightBorderColor = System.Drawing.Color.Blue
        Me.PostDepositionProcessAmount.HighlightBorderOnMouseEvents = True
        Me.PostDepositionProcessAmount.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.PostDepositionProcessAmount.Location = New System.Drawing.Point(245, 32)
        Me.PostDepositionProcessAmount.ManagingFastMouseMoving = True
        Me.PostDepositionProcessAmount.ManagingFastMouseMovingInterval = 30
        Me.PostDepositionProcessAmount.Name = "PostDepositionProcessAmount"
        Me.PostDepositionProcessAmount.NormalBorderColor = System.Drawing.Color.Black
        Me.PostDepositionProcessAmount.SelectedItem = Nothing
        Me.PostDepositionProcessAmount.SelectedValue = Nothing
        Me.PostDepositionProcessAmount.Size = New System.Drawing.Size(183, 21)
        Me.PostDepositionProcessAmount.TabIndex = 0
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(22, 40)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(191, 13)
        Me.Label63.TabIndex = 87
        Me.Label63.Text = "Post Deposition Process Amount"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label25.Location = New System.Drawing.Point(25, 176)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 13)
        Me.Label25.TabIndex = 113
        Me.Label25.Text = "THICKNESS"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label26.Location = New System.Drawing.Point(25, 205)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(117, 13)
        Me.Label26.TabIndex = 112
        Me.Label26.Text = "Minimum Thickness"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(145, 198)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(187, 20)
        Me.TextBox1.TabIndex = 111
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Location = New System.Drawing.Point(869, 137)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox1.TabIndex = 110
        Me.CheckBox1.Text = "Paleontology"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Location = New System.Drawing.Point(757, 137)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(94, 17)
        Me.CheckBox2.TabIndex = 109
        Me.CheckBox2.Text = "Petrography"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Location = New System.Drawing.Point(649, 137)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox3.TabIndex = 108
        Me.CheckBox3.Text = "Geochemistry"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'MtgcComboBox1
        '
        Me.MtgcComboBox1.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox1.ArrowColor = System.Drawing.Color.Black
        Me.MtgcComboBox1.BindedControl = CType(resources.GetObject("MtgcComboBox1.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MtgcComboBox1.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MtgcComboBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MtgcComboBox1.ColumnNum = 1
        Me.MtgcComboBox1.ColumnWidth = "200"
        Me.MtgcComboBox1.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox1.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox1.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox1.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MtgcComboBox1.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MtgcComboBox1.DisplayMember = "Text"
        Me.MtgcComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MtgcComboBox1.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MtgcComboBox1.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MtgcComboBox1.DropDownForeColor = System.Drawing.Color.Black
        Me.MtgcComboBox1.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MtgcComboBox1.DropDownWidth = 220
        Me.MtgcComboBox1.GridLineColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox1.GridLineHorizontal = False
        Me.MtgcComboBox1.GridLineVertical = False
        Me.MtgcComboBox1.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MtgcComboBox1.HighlightBorderOnMouseEvents = True
        Me.MtgcComboBox1.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MtgcComboBox1.Location = New System.Drawing.Point(446, 137)
        Me.MtgcComboBox1.ManagingFastMouseMoving = True
        Me.MtgcComboBox1.ManagingFastMouseMovingInterval = 30
        Me.MtgcComboBox1.Name = "MtgcComboBox1"
        Me.MtgcComboBox1.NormalBorderColor = System.Drawing.Color.Black
        Me.MtgcComboBox1.SelectedItem = Nothing
        Me.MtgcComboBox1.SelectedValue = Nothing
        Me.MtgcComboBox1.Size = New System.Drawing.Size(183, 21)
        Me.MtgcComboBox1.TabIndex = 107
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(316, 145)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(124, 13)
        Me.Label27.TabIndex = 106
        Me.Label27.Text = "Paleogeomorphology"
        '
        'MtgcComboBox2
        '
        Me.MtgcComboBox2.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox2.ArrowColor = System.Drawing.Color.Black
        Me.MtgcComboBox2.BindedControl = CType(resources.GetObject("MtgcComboBox2.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MtgcComboBox2.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MtgcComboBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MtgcComboBox2.ColumnNum = 1
        Me.MtgcComboBox2.ColumnWidth = "200"
        Me.MtgcComboBox2.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox2.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox2.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox2.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MtgcComboBox2.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MtgcComboBox2.DisplayMember = "Text"
        Me.MtgcComboBox2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MtgcComboBox2.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MtgcComboBox2.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MtgcComboBox2.DropDownForeColor = System.Drawing.Color.Black
        Me.MtgcComboBox2.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MtgcComboBox2.DropDownWidth = 220
        Me.MtgcComboBox2.GridLineColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox2.GridLineHorizontal = False
        Me.MtgcComboBox2.GridLineVertical = False
        Me.MtgcComboBox2.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MtgcComboBox2.HighlightBorderOnMouseEvents = True
        Me.MtgcComboBox2.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MtgcComboBox2.Location = New System.Drawing.Point(118, 137)
        Me.MtgcComboBox2.ManagingFastMouseMoving = True
        Me.MtgcComboBox2.ManagingFastMouseMovingInterval = 30
        Me.MtgcComboBox2.Name = "MtgcComboBox2"
        Me.MtgcComboBox2.NormalBorderColor = System.Drawing.Color.Black
        Me.MtgcComboBox2.SelectedItem = Nothing
        Me.MtgcComboBox2.SelectedValue = Nothing
        Me.MtgcComboBox2.Size = New System.Drawing.Size(183, 21)
        Me.MtgcComboBox2.TabIndex = 105
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(24, 145)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 13)
        Me.Label28.TabIndex = 104
        Me.Label28.Text = "Genetic Origin"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(24, 121)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(98, 13)
        Me.Label29.TabIndex = 103
        Me.Label29.Text = "ENVIRONMENT"
        '
        'MtgcComboBox3
        '
        Me.MtgcComboBox3.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox3.ArrowColor = System.Drawing.Color.Black
        Me.MtgcComboBox3.BindedControl = CType(resources.GetObject("MtgcComboBox3.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MtgcComboBox3.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MtgcComboBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MtgcComboBox3.ColumnNum = 1
        Me.MtgcComboBox3.ColumnWidth = "200"
        Me.MtgcComboBox3.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox3.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox3.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox3.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MtgcComboBox3.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MtgcComboBox3.DisplayMember = "Text"
        Me.MtgcComboBox3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MtgcComboBox3.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MtgcComboBox3.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MtgcComboBox3.DropDownForeColor = System.Drawing.Color.Black
        Me.MtgcComboBox3.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MtgcComboBox3.DropDownWidth = 220
        Me.MtgcComboBox3.GridLineColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox3.GridLineHorizontal = False
        Me.MtgcComboBox3.GridLineVertical = False
        Me.MtgcComboBox3.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MtgcComboBox3.HighlightBorderOnMouseEvents = True
        Me.MtgcComboBox3.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MtgcComboBox3.Location = New System.Drawing.Point(594, 85)
        Me.MtgcComboBox3.ManagingFastMouseMoving = True
        Me.MtgcComboBox3.ManagingFastMouseMovingInterval = 30
        Me.MtgcComboBox3.Name = "MtgcComboBox3"
        Me.MtgcComboBox3.NormalBorderColor = System.Drawing.Color.Black
        Me.MtgcComboBox3.SelectedItem = Nothing
        Me.MtgcComboBox3.SelectedValue = Nothing
        Me.MtgcComboBox3.Size = New System.Drawing.Size(183, 21)
        Me.MtgcComboBox3.TabIndex = 102
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(402, 69)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(132, 13)
        Me.Label30.TabIndex = 101
        Me.Label30.Text = "Radiometric Age Type"
        '
        'MtgcComboBox4
        '
        Me.MtgcComboBox4.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox4.ArrowColor = System.Drawing.Color.Black
        Me.MtgcComboBox4.BindedControl = CType(resources.GetObject("MtgcComboBox4.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MtgcComboBox4.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MtgcComboBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MtgcComboBox4.ColumnNum = 1
        Me.MtgcComboBox4.ColumnWidth = "200"
        Me.MtgcComboBox4.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox4.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox4.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox4.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MtgcComboBox4.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MtgcComboBox4.DisplayMember = "Text"
        Me.MtgcComboBox4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MtgcComboBox4.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MtgcComboBox4.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MtgcComboBox4.DropDownForeColor = System.Drawing.Color.Black
        Me.MtgcComboBox4.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MtgcComboBox4.DropDownWidth = 220
        Me.MtgcComboBox4.GridLineColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox4.GridLineHorizontal = False
        Me.MtgcComboBox4.GridLineVertical = False
        Me.MtgcComboBox4.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MtgcComboBox4.HighlightBorderOnMouseEvents = True
        Me.MtgcComboBox4.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MtgcComboBox4.Location = New System.Drawing.Point(405, 85)
        Me.MtgcComboBox4.ManagingFastMouseMoving = True
        Me.MtgcComboBox4.ManagingFastMouseMovingInterval = 30
        Me.MtgcComboBox4.Name = "MtgcComboBox4"
        Me.MtgcComboBox4.NormalBorderColor = System.Drawing.Color.Black
        Me.MtgcComboBox4.SelectedItem = Nothing
        Me.MtgcComboBox4.SelectedValue = Nothing
        Me.MtgcComboBox4.Size = New System.Drawing.Size(183, 21)
        Me.MtgcComboBox4.TabIndex = 100
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(591, 69)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(124, 13)
        Me.Label31.TabIndex = 99
        Me.Label31.Text = "Rem Magnet Polarity"
        '
        'MtgcComboBox5
        '
        Me.MtgcComboBox5.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox5.ArrowColor = System.Drawing.Color.Black
        Me.MtgcComboBox5.BindedControl = CType(resources.GetObject("MtgcComboBox5.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MtgcComboBox5.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MtgcComboBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MtgcComboBox5.ColumnNum = 1
        Me.MtgcComboBox5.ColumnWidth = "200"
        Me.MtgcComboBox5.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox5.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox5.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox5.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MtgcComboBox5.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MtgcComboBox5.DisplayMember = "Text"
        Me.MtgcComboBox5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MtgcComboBox5.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MtgcComboBox5.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MtgcComboBox5.DropDownForeColor = System.Drawing.Color.Black
        Me.MtgcComboBox5.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MtgcComboBox5.DropDownWidth = 220
        Me.MtgcComboBox5.GridLineColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox5.GridLineHorizontal = False
        Me.MtgcComboBox5.GridLineVertical = False
        Me.MtgcComboBox5.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MtgcComboBox5.HighlightBorderOnMouseEvents = True
        Me.MtgcComboBox5.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MtgcComboBox5.Location = New System.Drawing.Point(217, 85)
        Me.MtgcComboBox5.ManagingFastMouseMoving = True
        Me.MtgcComboBox5.ManagingFastMouseMovingInterval = 30
        Me.MtgcComboBox5.Name = "MtgcComboBox5"
        Me.MtgcComboBox5.NormalBorderColor = System.Drawing.Color.Black
        Me.MtgcComboBox5.SelectedItem = Nothing
        Me.MtgcComboBox5.SelectedValue = Nothing
        Me.MtgcComboBox5.Size = New System.Drawing.Size(183, 21)
        Me.MtgcComboBox5.TabIndex = 98
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(218, 69)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(102, 13)
        Me.Label32.TabIndex = 97
        Me.Label32.Text = "Radio Age Prefix"
        '
        'MtgcComboBox6
        '
        Me.MtgcComboBox6.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox6.ArrowColor = System.Drawing.Color.Black
        Me.MtgcComboBox6.BindedControl = CType(resources.GetObject("MtgcComboBox6.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MtgcComboBox6.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MtgcComboBox6.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MtgcComboBox6.ColumnNum = 1
        Me.MtgcComboBox6.ColumnWidth = "200"
        Me.MtgcComboBox6.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox6.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox6.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox6.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MtgcComboBox6.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MtgcComboBox6.DisplayMember = "Text"
        Me.MtgcComboBox6.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MtgcComboBox6.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MtgcComboBox6.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MtgcComboBox6.DropDownForeColor = System.Drawing.Color.Black
        Me.MtgcComboBox6.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MtgcComboBox6.DropDownWidth = 220
        Me.MtgcComboBox6.GridLineColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox6.GridLineHorizontal = False
        Me.MtgcComboBox6.GridLineVertical = False
        Me.MtgcComboBox6.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MtgcComboBox6.HighlightBorderOnMouseEvents = True
        Me.MtgcComboBox6.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MtgcComboBox6.Location = New System.Drawing.Point(27, 85)
        Me.MtgcComboBox6.ManagingFastMouseMoving = True
        Me.MtgcComboBox6.ManagingFastMouseMovingInterval = 30
        Me.MtgcComboBox6.Name = "MtgcComboBox6"
        Me.MtgcComboBox6.NormalBorderColor = System.Drawing.Color.Black
        Me.MtgcComboBox6.SelectedItem = Nothing
        Me.MtgcComboBox6.SelectedValue = Nothing
        Me.MtgcComboBox6.Size = New System.Drawing.Size(183, 21)
        Me.MtgcComboBox6.TabIndex = 96
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(24, 69)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(83, 13)
        Me.Label33.TabIndex = 95
        Me.Label33.Text = "Age Certainty"
        '
        'MtgcComboBox7
        '
        Me.MtgcComboBox7.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox7.ArrowColor = System.Drawing.Color.Black
        Me.MtgcComboBox7.BindedControl = CType(resources.GetObject("MtgcComboBox7.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MtgcComboBox7.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MtgcComboBox7.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MtgcComboBox7.ColumnNum = 1
        Me.MtgcComboBox7.ColumnWidth = "200"
        Me.MtgcComboBox7.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox7.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox7.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox7.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MtgcComboBox7.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MtgcComboBox7.DisplayMember = "Text"
        Me.MtgcComboBox7.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MtgcComboBox7.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MtgcComboBox7.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MtgcComboBox7.DropDownForeColor = System.Drawing.Color.Black
        Me.MtgcComboBox7.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MtgcComboBox7.DropDownWidth = 220
        Me.MtgcComboBox7.GridLineColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox7.GridLineHorizontal = False
        Me.MtgcComboBox7.GridLineVertical = False
        Me.MtgcComboBox7.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MtgcComboBox7.HighlightBorderOnMouseEvents = True
        Me.MtgcComboBox7.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MtgcComboBox7.Location = New System.Drawing.Point(785, 48)
        Me.MtgcComboBox7.ManagingFastMouseMoving = True
        Me.MtgcComboBox7.ManagingFastMouseMovingInterval = 30
        Me.MtgcComboBox7.Name = "MtgcComboBox7"
        Me.MtgcComboBox7.NormalBorderColor = System.Drawing.Color.Black
        Me.MtgcComboBox7.SelectedItem = Nothing
        Me.MtgcComboBox7.SelectedValue = Nothing
        Me.MtgcComboBox7.Size = New System.Drawing.Size(183, 21)
        Me.MtgcComboBox7.TabIndex = 94
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(782, 32)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(111, 13)
        Me.Label34.TabIndex = 93
        Me.Label34.Text = "Strat Age Relation"
        '
        'MtgcComboBox8
        '
        Me.MtgcComboBox8.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox8.ArrowColor = System.Drawing.Color.Black
        Me.MtgcComboBox8.BindedControl = CType(resources.GetObject("MtgcComboBox8.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MtgcComboBox8.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MtgcComboBox8.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MtgcComboBox8.ColumnNum = 1
        Me.MtgcComboBox8.ColumnWidth = "200"
        Me.MtgcComboBox8.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox8.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox8.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox8.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MtgcComboBox8.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MtgcComboBox8.DisplayMember = "Text"
        Me.MtgcComboBox8.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MtgcComboBox8.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MtgcComboBox8.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MtgcComboBox8.DropDownForeColor = System.Drawing.Color.Black
        Me.MtgcComboBox8.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MtgcComboBox8.DropDownWidth = 220
        Me.MtgcComboBox8.GridLineColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox8.GridLineHorizontal = False
        Me.MtgcComboBox8.GridLineVertical = False
        Me.MtgcComboBox8.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MtgcComboBox8.HighlightBorderOnMouseEvents = True
        Me.MtgcComboBox8.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MtgcComboBox8.Location = New System.Drawing.Point(596, 48)
        Me.MtgcComboBox8.ManagingFastMouseMoving = True
        Me.MtgcComboBox8.ManagingFastMouseMovingInterval = 30
        Me.MtgcComboBox8.Name = "MtgcComboBox8"
        Me.MtgcComboBox8.NormalBorderColor = System.Drawing.Color.Black
        Me.MtgcComboBox8.SelectedItem = Nothing
        Me.MtgcComboBox8.SelectedValue = Nothing
        Me.MtgcComboBox8.Size = New System.Drawing.Size(183, 21)
        Me.MtgcComboBox8.TabIndex = 92
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(402, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(106, 13)
        Me.Label35.TabIndex = 91
        Me.Label35.Text = "Queried Min Strat"
        '
        'MtgcComboBox9
        '
        Me.MtgcComboBox9.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox9.ArrowColor = System.Drawing.Color.Black
        Me.MtgcComboBox9.BindedControl = CType(resources.GetObject("MtgcComboBox9.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MtgcComboBox9.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MtgcComboBox9.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MtgcComboBox9.ColumnNum = 1
        Me.MtgcComboBox9.ColumnWidth = "200"
        Me.MtgcComboBox9.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox9.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox9.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox9.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MtgcComboBox9.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MtgcComboBox9.DisplayMember = "Text"
        Me.MtgcComboBox9.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MtgcComboBox9.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MtgcComboBox9.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MtgcComboBox9.DropDownForeColor = System.Drawing.Color.Black
        Me.MtgcComboBox9.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MtgcComboBox9.DropDownWidth = 220
        Me.MtgcComboBox9.GridLineColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox9.GridLineHorizontal = False
        Me.MtgcComboBox9.GridLineVertical = False
        Me.MtgcComboBox9.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MtgcComboBox9.HighlightBorderOnMouseEvents = True
        Me.MtgcComboBox9.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MtgcComboBox9.Location = New System.Drawing.Point(405, 48)
        Me.MtgcComboBox9.ManagingFastMouseMoving = True
        Me.MtgcComboBox9.ManagingFastMouseMovingInterval = 30
        Me.MtgcComboBox9.Name = "MtgcComboBox9"
        Me.MtgcComboBox9.NormalBorderColor = System.Drawing.Color.Black
        Me.MtgcComboBox9.SelectedItem = Nothing
        Me.MtgcComboBox9.SelectedValue = Nothing
        Me.MtgcComboBox9.Size = New System.Drawing.Size(183, 21)
        Me.MtgcComboBox9.TabIndex = 90
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(593, 32)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(109, 13)
        Me.Label36.TabIndex = 89
        Me.Label36.Text = "Queried Max Strat"
        '
        'MtgcComboBox10
        '
        Me.MtgcComboBox10.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox10.ArrowColor = System.Drawing.Color.Black
        Me.MtgcComboBox10.BindedControl = CType(resources.GetObject("MtgcComboBox10.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MtgcComboBox10.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MtgcComboBox10.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MtgcComboBox10.ColumnNum = 1
        Me.MtgcComboBox10.ColumnWidth = "200"
        Me.MtgcComboBox10.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox10.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox10.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox10.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MtgcComboBox10.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MtgcComboBox10.DisplayMember = "Text"
        Me.MtgcComboBox10.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MtgcComboBox10.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MtgcComboBox10.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MtgcComboBox10.DropDownForeColor = System.Drawing.Color.Black
        Me.MtgcComboBox10.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MtgcComboBox10.DropDownWidth = 220
        Me.MtgcComboBox10.GridLineColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox10.GridLineHorizontal = False
        Me.MtgcComboBox10.GridLineVertical = False
        Me.MtgcComboBox10.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MtgcComboBox10.HighlightBorderOnMouseEvents = True
        Me.MtgcComboBox10.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MtgcComboBox10.Location = New System.Drawing.Point(216, 48)
        Me.MtgcComboBox10.ManagingFastMouseMoving = True
        Me.MtgcComboBox10.ManagingFastMouseMovingInterval = 30
        Me.MtgcComboBox10.Name = "MtgcComboBox10"
        Me.MtgcComboBox10.NormalBorderColor = System.Drawing.Color.Black
        Me.MtgcComboBox10.SelectedItem = Nothing
        Me.MtgcComboBox10.SelectedValue = Nothing
        Me.MtgcComboBox10.Size = New System.Drawing.Size(183, 21)
        Me.MtgcComboBox10.TabIndex = 88
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(217, 32)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(115, 13)
        Me.Label37.TabIndex = 87
        Me.Label37.Text = "Maximum Strat Age"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(25, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(32, 13)
        Me.Label38.TabIndex = 86
        Me.Label38.Text = "AGE"
        '
        'MtgcComboBox11
        '
        Me.MtgcComboBox11.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox11.ArrowColor = System.Drawing.Color.Black
        Me.MtgcComboBox11.BindedControl = CType(resources.GetObject("MtgcComboBox11.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.MtgcComboBox11.BorderStyle = MTGCComboBox.TipiBordi.FlatXP
        Me.MtgcComboBox11.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.MtgcComboBox11.ColumnNum = 1
        Me.MtgcComboBox11.ColumnWidth = "200"
        Me.MtgcComboBox11.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox11.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox11.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MtgcComboBox11.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.MtgcComboBox11.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.MtgcComboBox11.DisplayMember = "Text"
        Me.MtgcComboBox11.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MtgcComboBox11.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.MtgcComboBox11.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MtgcComboBox11.DropDownForeColor = System.Drawing.Color.Black
        Me.MtgcComboBox11.DropDownStyle = MTGCComboBox.CustomDropDownStyle.DropDown
        Me.MtgcComboBox11.DropDownWidth = 220
        Me.MtgcComboBox11.GridLineColor = System.Drawing.Color.LightGray
        Me.MtgcComboBox11.GridLineHorizontal = False
        Me.MtgcComboBox11.GridLineVertical = False
        Me.MtgcComboBox11.HighlightBorderColor = System.Drawing.Color.Blue
        Me.MtgcComboBox11.HighlightBorderOnMouseEvents = True
        Me.MtgcComboBox11.LoadingType = MTGCComboBox.CaricamentoCombo.ComboBoxItem
        Me.MtgcComboBox11.Location = New System.Drawing.Point(27, 48)
        Me.MtgcComboBox11.ManagingFastMouseMoving = True
        Me.MtgcComboBox11.ManagingFastMouseMovingInterval = 30
        Me.MtgcComboBox11.Name = "MtgcComboBox11"
        Me.MtgcComboBox11.NormalBorderColor = System.Drawing.Color.Black
        Me.MtgcComboBox11.SelectedItem = Nothing
        Me.MtgcComboBox11.SelectedValue = Nothing
        Me.MtgcComboBox11.Size = New System.Drawing.Size(183, 21)
        Me.MtgcComboBox11.TabIndex = 85
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(24, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(112, 13)
        Me.Label39.TabIndex = 84
        Me.Label39.Text = "Minimum Strat Age"
        '
        'lblRecCount
        '
        Me.lblRecCount.AutoSize = True
        Me.lblRecCount.Location = New System.Drawing.Point(16, 438)
        Me.lblRecCount.Name = "lblRecCount"
        Me.lblRecCount.Size = New System.Drawing.Size(56, 13)
        Me.lblRecCount.TabIndex = 93
        Me.lblRecCount.Text = "0 Records"
        '
        'frmSearchDB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 540)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmdClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "frmSearchDB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Search Database"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
