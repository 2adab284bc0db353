<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataDisplay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataDisplay))
        Me.txtRefID = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMapUnitLbl = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtMapUnitName = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lsvStratigraphic = New System.Windows.Forms.ListView
        Me.chStratigraphicInfoPK = New System.Windows.Forms.ColumnHeader
        Me.chstratMapUnitFK = New System.Windows.Forms.ColumnHeader
        Me.chTerrane = New System.Windows.Forms.ColumnHeader
        Me.chGroup = New System.Windows.Forms.ColumnHeader
        Me.chFormation = New System.Windows.Forms.ColumnHeader
        Me.chMember = New System.Windows.Forms.ColumnHeader
        Me.Label7 = New System.Windows.Forms.Label
        Me.lsvEnviron = New System.Windows.Forms.ListView
        Me.chEnvironmentInfoPK = New System.Windows.Forms.ColumnHeader
        Me.chEnvMapUnitFK = New System.Windows.Forms.ColumnHeader
        Me.chGeneticOrigin = New System.Windows.Forms.ColumnHeader
        Me.chPaleogeomorphology = New System.Windows.Forms.ColumnHeader
        Me.chGeochemistry = New System.Windows.Forms.ColumnHeader
        Me.chPetrography = New System.Windows.Forms.ColumnHeader
        Me.chPaleontology = New System.Windows.Forms.ColumnHeader
        Me.Label6 = New System.Windows.Forms.Label
        Me.lsvThickness = New System.Windows.Forms.ListView
        Me.chThicknessInfoPK = New System.Windows.Forms.ColumnHeader
        Me.chthkMapUnitFK = New System.Windows.Forms.ColumnHeader
        Me.chMaximumThickness = New System.Windows.Forms.ColumnHeader
        Me.chMinimumThickness = New System.Windows.Forms.ColumnHeader
        Me.chTypicalThickness = New System.Windows.Forms.ColumnHeader
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lsvStratAge = New System.Windows.Forms.ListView
        Me.chAgeInfoPK = New System.Windows.Forms.ColumnHeader
        Me.chMapUnitFK = New System.Windows.Forms.ColumnHeader
        Me.chMinimumStratAge = New System.Windows.Forms.ColumnHeader
        Me.chMaximumStratAge = New System.Windows.Forms.ColumnHeader
        Me.chQueriedMinStrat = New System.Windows.Forms.ColumnHeader
        Me.chQueriedMaxStrat = New System.Windows.Forms.ColumnHeader
        Me.chStratAgeRelation = New System.Windows.Forms.ColumnHeader
        Me.chAgeCertainty = New System.Windows.Forms.ColumnHeader
        Me.chRadioAgePrefix = New System.Windows.Forms.ColumnHeader
        Me.chRadiometricAge = New System.Windows.Forms.ColumnHeader
        Me.chRadiometricAgeError = New System.Windows.Forms.ColumnHeader
        Me.chRadiometricAgeType = New System.Windows.Forms.ColumnHeader
        Me.chRemMagnetPolarity = New System.Windows.Forms.ColumnHeader
        Me.chMagnetStratUnit = New System.Windows.Forms.ColumnHeader
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.lsvMapSubUnits = New System.Windows.Forms.ListView
        Me.chMapSubUnitPK = New System.Windows.Forms.ColumnHeader
        Me.chmuMapUnitFK = New System.Windows.Forms.ColumnHeader
        Me.chMapSubunitName = New System.Windows.Forms.ColumnHeader
        Me.chMapSubunitModifier = New System.Windows.Forms.ColumnHeader
        Me.chMapSubunitRelAbund = New System.Windows.Forms.ColumnHeader
        Me.chMapSubunitThickness = New System.Windows.Forms.ColumnHeader
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.lsvOutcrop = New System.Windows.Forms.ListView
        Me.chMapSubUnitOutcropMajorStucturesPK = New System.Windows.Forms.ColumnHeader
        Me.chsuoMapSubUnitFK = New System.Windows.Forms.ColumnHeader
        Me.chLayering = New System.Windows.Forms.ColumnHeader
        Me.chLayeringModifier = New System.Windows.Forms.ColumnHeader
        Me.chOutcropType = New System.Windows.Forms.ColumnHeader
        Me.chOutcropSizeandShape = New System.Windows.Forms.ColumnHeader
        Me.chOutcropModifier = New System.Windows.Forms.ColumnHeader
        Me.chDeformationBreakage = New System.Windows.Forms.ColumnHeader
        Me.chDeformationModifier = New System.Windows.Forms.ColumnHeader
        Me.chGeneralStructureTerms = New System.Windows.Forms.ColumnHeader
        Me.chGeneralStructureModifier = New System.Windows.Forms.ColumnHeader
        Me.Label14 = New System.Windows.Forms.Label
        Me.lsvHSText = New System.Windows.Forms.ListView
        Me.chMapSubUnitHandSampleTexturePK = New System.Windows.Forms.ColumnHeader
        Me.chsuhstMapSubUnitFK = New System.Windows.Forms.ColumnHeader
        Me.chPostDepositionProcessAmount = New System.Windows.Forms.ColumnHeader
        Me.chsuPostDepositionProcessModifier = New System.Windows.Forms.ColumnHeader
        Me.chCrystalGrainsSizeShape = New System.Windows.Forms.ColumnHeader
        Me.chCrystalGrainsSizeShapeModifier = New System.Windows.Forms.ColumnHeader
        Me.chVoidsSizeandShape = New System.Windows.Forms.ColumnHeader
        Me.chVoidsSizeandShapeModifier = New System.Windows.Forms.ColumnHeader
        Me.chGeneralTextureTerms = New System.Windows.Forms.ColumnHeader
        Me.chGeneralTextureTermsModifier = New System.Windows.Forms.ColumnHeader
        Me.Label13 = New System.Windows.Forms.Label
        Me.lsvSULithology = New System.Windows.Forms.ListView
        Me.chMapSubUnitLithologyMineralCompPK = New System.Windows.Forms.ColumnHeader
        Me.chsulithMapSubUnitFK = New System.Windows.Forms.ColumnHeader
        Me.chPiecesCrystalsClasts = New System.Windows.Forms.ColumnHeader
        Me.chPiecesCrystalsClastsModifier = New System.Windows.Forms.ColumnHeader
        Me.chOpenSpaceFillingComposition = New System.Windows.Forms.ColumnHeader
        Me.chOpenSpaceFillingCompModifier = New System.Windows.Forms.ColumnHeader
        Me.chPostDepositionProcessComposition = New System.Windows.Forms.ColumnHeader
        Me.chPostDepositionProcessModifier = New System.Windows.Forms.ColumnHeader
        Me.chGeneralCompositionTerms = New System.Windows.Forms.ColumnHeader
        Me.chGeneralCompModifier = New System.Windows.Forms.ColumnHeader
        Me.Label12 = New System.Windows.Forms.Label
        Me.lsvColors = New System.Windows.Forms.ListView
        Me.chMapSubUnitColorPK = New System.Windows.Forms.ColumnHeader
        Me.chcMapSubUnitFK = New System.Windows.Forms.ColumnHeader
        Me.chFreshColorKeyword = New System.Windows.Forms.ColumnHeader
        Me.chFreshColorModifier = New System.Windows.Forms.ColumnHeader
        Me.WeatheredColorKey = New System.Windows.Forms.ColumnHeader
        Me.chWeatheredColorModifier = New System.Windows.Forms.ColumnHeader
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtSubUnitPK = New System.Windows.Forms.TextBox
        Me.txtSubUnitModifier = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboSubUnit = New MTGCComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmdClose = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtRefID
        '
        Me.txtRefID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRefID.Location = New System.Drawing.Point(116, 5)
        Me.txtRefID.Name = "txtRefID"
        Me.txtRefID.ReadOnly = True
        Me.txtRefID.Size = New System.Drawing.Size(167, 20)
        Me.txtRefID.TabIndex = 0
        Me.txtRefID.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Reference ID code"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(304, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Map Unit Label"
        '
        'txtMapUnitLbl
        '
        Me.txtMapUnitLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMapUnitLbl.Location = New System.Drawing.Point(389, 5)
        Me.txtMapUnitLbl.Name = "txtMapUnitLbl"
        Me.txtMapUnitLbl.ReadOnly = True
        Me.txtMapUnitLbl.Size = New System.Drawing.Size(116, 20)
        Me.txtMapUnitLbl.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(525, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Map Unit Name"
        '
        'txtMapUnitName
        '
        Me.txtMapUnitName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMapUnitName.Location = New System.Drawing.Point(612, 5)
        Me.txtMapUnitName.Name = "txtMapUnitName"
        Me.txtMapUnitName.ReadOnly = True
        Me.txtMapUnitName.Size = New System.Drawing.Size(345, 20)
        Me.txtMapUnitName.TabIndex = 4
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(15, 41)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(965, 487)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lsvStratigraphic)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.lsvEnviron)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.lsvThickness)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.lsvStratAge)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(957, 461)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Age and Strat"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lsvStratigraphic
        '
        Me.lsvStratigraphic.AllowColumnReorder = True
        Me.lsvStratigraphic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsvStratigraphic.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chStratigraphicInfoPK, Me.chstratMapUnitFK, Me.chTerrane, Me.chGroup, Me.chFormation, Me.chMember})
        Me.lsvStratigraphic.FullRowSelect = True
        Me.lsvStratigraphic.GridLines = True
        Me.lsvStratigraphic.Location = New System.Drawing.Point(16, 343)
        Me.lsvStratigraphic.MultiSelect = False
        Me.lsvStratigraphic.Name = "lsvStratigraphic"
        Me.lsvStratigraphic.Size = New System.Drawing.Size(922, 66)
        Me.lsvStratigraphic.TabIndex = 7
        Me.lsvStratigraphic.UseCompatibleStateImageBehavior = False
        Me.lsvStratigraphic.View = System.Windows.Forms.View.Details
        '
        'chStratigraphicInfoPK
        '
        Me.chStratigraphicInfoPK.Text = "StratigraphicInfoPK"
        Me.chStratigraphicInfoPK.Width = 0
        '
        'chstratMapUnitFK
        '
        Me.chstratMapUnitFK.Text = "MapUnitFK"
        Me.chstratMapUnitFK.Width = 0
        '
        'chTerrane
        '
        Me.chTerrane.Text = "Terrane"
        Me.chTerrane.Width = 191
        '
        'chGroup
        '
        Me.chGroup.Text = "Group"
        Me.chGroup.Width = 168
        '
        'chFormation
        '
        Me.chFormation.Text = "Formation"
        Me.chFormation.Width = 157
        '
        'chMember
        '
        Me.chMember.Text = "Member"
        Me.chMember.Width = 113
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label7.Location = New System.Drawing.Point(13, 327)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(121, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Stratigraphic Names"
        '
        'lsvEnviron
        '
        Me.lsvEnviron.AllowColumnReorder = True
        Me.lsvEnviron.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsvEnviron.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chEnvironmentInfoPK, Me.chEnvMapUnitFK, Me.chGeneticOrigin, Me.chPaleogeomorphology, Me.chGeochemistry, Me.chPetrography, Me.chPaleontology})
        Me.lsvEnviron.FullRowSelect = True
        Me.lsvEnviron.GridLines = True
        Me.lsvEnviron.Location = New System.Drawing.Point(16, 237)
        Me.lsvEnviron.MultiSelect = False
        Me.lsvEnviron.Name = "lsvEnviron"
        Me.lsvEnviron.Size = New System.Drawing.Size(922, 66)
        Me.lsvEnviron.TabIndex = 5
        Me.lsvEnviron.UseCompatibleStateImageBehavior = False
        Me.lsvEnviron.View = System.Windows.Forms.View.Details
        '
        'chEnvironmentInfoPK
        '
        Me.chEnvironmentInfoPK.Text = "EnvironmentInfoPK"
        Me.chEnvironmentInfoPK.Width = 0
        '
        'chEnvMapUnitFK
        '
        Me.chEnvMapUnitFK.Text = "MapUnitFK"
        Me.chEnvMapUnitFK.Width = 0
        '
        'chGeneticOrigin
        '
        Me.chGeneticOrigin.Text = "Genetic Origin"
        Me.chGeneticOrigin.Width = 189
        '
        'chPaleogeomorphology
        '
        Me.chPaleogeomorphology.Text = "Paleogeomorphology"
        Me.chPaleogeomorphology.Width = 166
        '
        'chGeochemistry
        '
        Me.chGeochemistry.Text = "Geochemistry"
        Me.chGeochemistry.Width = 96
        '
        'chPetrography
        '
        Me.chPetrography.Text = "Petrography"
        Me.chPetrography.Width = 83
        '
        'chPaleontology
        '
        Me.chPaleontology.Text = "Paleontology"
        Me.chPaleontology.Width = 86
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Location = New System.Drawing.Point(13, 221)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(167, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Miscellaneous Geologic Info"
        '
        'lsvThickness
        '
        Me.lsvThickness.AllowColumnReorder = True
        Me.lsvThickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsvThickness.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chThicknessInfoPK, Me.chthkMapUnitFK, Me.chMaximumThickness, Me.chMinimumThickness, Me.chTypicalThickness})
        Me.lsvThickness.FullRowSelect = True
        Me.lsvThickness.GridLines = True
        Me.lsvThickness.Location = New System.Drawing.Point(16, 141)
        Me.lsvThickness.MultiSelect = False
        Me.lsvThickness.Name = "lsvThickness"
        Me.lsvThickness.Size = New System.Drawing.Size(922, 66)
        Me.lsvThickness.TabIndex = 3
        Me.lsvThickness.UseCompatibleStateImageBehavior = False
        Me.lsvThickness.View = System.Windows.Forms.View.Details
        '
        'chThicknessInfoPK
        '
        Me.chThicknessInfoPK.Width = 0
        '
        'chthkMapUnitFK
        '
        Me.chthkMapUnitFK.Width = 0
        '
        'chMaximumThickness
        '
        Me.chMaximumThickness.Text = "Maximum Thickness"
        Me.chMaximumThickness.Width = 125
        '
        'chMinimumThickness
        '
        Me.chMinimumThickness.Text = "Minimum Thickness"
        Me.chMinimumThickness.Width = 122
        '
        'chTypicalThickness
        '
        Me.chTypicalThickness.Text = "Typical Thickness"
        Me.chTypicalThickness.Width = 138
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(13, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(174, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Unit (or Total) Thickness Info"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(227, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Stratigraphic and Radiometric Age Info"
        '
        'lsvStratAge
        '
        Me.lsvStratAge.Alignment = System.Windows.Forms.ListViewAlignment.SnapToGrid
        Me.lsvStratAge.AllowColumnReorder = True
        Me.lsvStratAge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsvStratAge.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chAgeInfoPK, Me.chMapUnitFK, Me.chMinimumStratAge, Me.chMaximumStratAge, Me.chQueriedMinStrat, Me.chQueriedMaxStrat, Me.chStratAgeRelation, Me.chAgeCertainty, Me.chRadioAgePrefix, Me.chRadiometricAge, Me.chRadiometricAgeError, Me.chRadiometricAgeType, Me.chRemMagnetPolarity, Me.chMagnetStratUnit})
        Me.lsvStratAge.FullRowSelect = True
        Me.lsvStratAge.GridLines = True
        Me.lsvStratAge.Location = New System.Drawing.Point(16, 31)
        Me.lsvStratAge.MultiSelect = False
        Me.lsvStratAge.Name = "lsvStratAge"
        Me.lsvStratAge.Size = New System.Drawing.Size(922, 72)
        Me.lsvStratAge.TabIndex = 0
        Me.lsvStratAge.UseCompatibleStateImageBehavior = False
        Me.lsvStratAge.View = System.Windows.Forms.View.Details
        '
        'chAgeInfoPK
        '
        Me.chAgeInfoPK.Text = "AgeInfoPK"
        Me.chAgeInfoPK.Width = 0
        '
        'chMapUnitFK
        '
        Me.chMapUnitFK.Text = "MapUnitFK"
        Me.chMapUnitFK.Width = 0
        '
        'chMinimumStratAge
        '
        Me.chMinimumStratAge.Text = "Min Strat Age"
        Me.chMinimumStratAge.Width = 91
        '
        'chMaximumStratAge
        '
        Me.chMaximumStratAge.Text = "Max Strat Age"
        Me.chMaximumStratAge.Width = 91
        '
        'chQueriedMinStrat
        '
        Me.chQueriedMinStrat.Text = "Queried Min Strat"
        Me.chQueriedMinStrat.Width = 100
        '
        'chQueriedMaxStrat
        '
        Me.chQueriedMaxStrat.Text = "Queried Max Strat"
        Me.chQueriedMaxStrat.Width = 100
        '
        'chStratAgeRelation
        '
        Me.chStratAgeRelation.Text = "Strat Age Relation"
        Me.chStratAgeRelation.Width = 100
        '
        'chAgeCertainty
        '
        Me.chAgeCertainty.Text = "Age Certainty"
        Me.chAgeCertainty.Width = 90
        '
        'chRadioAgePrefix
        '
        Me.chRadioAgePrefix.Text = "Radio Age Prefix"
        Me.chRadioAgePrefix.Width = 100
        '
        'chRadiometricAge
        '
        Me.chRadiometricAge.Text = "Radiometric Age"
        Me.chRadiometricAge.Width = 90
        '
        'chRadiometricAgeError
        '
        Me.chRadiometricAgeError.Text = "Radiometric Age Error"
        Me.chRadiometricAgeError.Width = 125
        '
        'chRadiometricAgeType
        '
        Me.chRadiometricAgeType.Text = "Radiometric Age Type"
        Me.chRadiometricAgeType.Width = 125
        '
        'chRemMagnetPolarity
        '
        Me.chRemMagnetPolarity.Text = "Rem Magnet Polarity"
        Me.chRemMagnetPolarity.Width = 125
        '
        'chMagnetStratUnit
        '
        Me.chMagnetStratUnit.Text = "Magnet Strat Unit"
        Me.chMagnetStratUnit.Width = 125
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.lsvMapSubUnits)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(957, 461)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Subunit Names"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Map Subunits"
        '
        'lsvMapSubUnits
        '
        Me.lsvMapSubUnits.Alignment = System.Windows.Forms.ListViewAlignment.SnapToGrid
        Me.lsvMapSubUnits.AllowColumnReorder = True
        Me.lsvMapSubUnits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsvMapSubUnits.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMapSubUnitPK, Me.chmuMapUnitFK, Me.chMapSubunitName, Me.chMapSubunitModifier, Me.chMapSubunitRelAbund, Me.chMapSubunitThickness})
        Me.lsvMapSubUnits.FullRowSelect = True
        Me.lsvMapSubUnits.GridLines = True
        Me.lsvMapSubUnits.Location = New System.Drawing.Point(6, 38)
        Me.lsvMapSubUnits.MultiSelect = False
        Me.lsvMapSubUnits.Name = "lsvMapSubUnits"
        Me.lsvMapSubUnits.Size = New System.Drawing.Size(922, 389)
        Me.lsvMapSubUnits.TabIndex = 2
        Me.lsvMapSubUnits.UseCompatibleStateImageBehavior = False
        Me.lsvMapSubUnits.View = System.Windows.Forms.View.Details
        '
        'chMapSubUnitPK
        '
        Me.chMapSubUnitPK.Text = "MapSubUnitPK"
        Me.chMapSubUnitPK.Width = 0
        '
        'chmuMapUnitFK
        '
        Me.chmuMapUnitFK.Text = "MapUnitFK"
        Me.chmuMapUnitFK.Width = 0
        '
        'chMapSubunitName
        '
        Me.chMapSubunitName.Text = "Subunit Name"
        Me.chMapSubunitName.Width = 232
        '
        'chMapSubunitModifier
        '
        Me.chMapSubunitModifier.Text = "Subunit Modifier"
        Me.chMapSubunitModifier.Width = 212
        '
        'chMapSubunitRelAbund
        '
        Me.chMapSubunitRelAbund.Text = "Subunit Rel Abund"
        Me.chMapSubunitRelAbund.Width = 186
        '
        'chMapSubunitThickness
        '
        Me.chMapSubunitThickness.Text = "MapSubunitThickness"
        Me.chMapSubunitThickness.Width = 169
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lsvOutcrop)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.lsvHSText)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.lsvSULithology)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.lsvColors)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.txtSubUnitPK)
        Me.TabPage3.Controls.Add(Me.txtSubUnitModifier)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.cboSubUnit)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(957, 461)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Subunit Describers"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'lsvOutcrop
        '
        Me.lsvOutcrop.AllowColumnReorder = True
        Me.lsvOutcrop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsvOutcrop.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMapSubUnitOutcropMajorStucturesPK, Me.chsuoMapSubUnitFK, Me.chLayering, Me.chLayeringModifier, Me.chOutcropType, Me.chOutcropSizeandShape, Me.chOutcropModifier, Me.chDeformationBreakage, Me.chDeformationModifier, Me.chGeneralStructureTerms, Me.chGeneralStructureModifier})
        Me.lsvOutcrop.FullRowSelect = True
        Me.lsvOutcrop.GridLines = True
        Me.lsvOutcrop.Location = New System.Drawing.Point(11, 361)
        Me.lsvOutcrop.MultiSelect = False
        Me.lsvOutcrop.Name = "lsvOutcrop"
        Me.lsvOutcrop.Size = New System.Drawing.Size(922, 94)
        Me.lsvOutcrop.TabIndex = 84
        Me.lsvOutcrop.UseCompatibleStateImageBehavior = False
        Me.lsvOutcrop.View = System.Windows.Forms.View.Details
        '
        'chMapSubUnitOutcropMajorStucturesPK
        '
        Me.chMapSubUnitOutcropMajorStucturesPK.Text = "MapSubUnitOutcropMajorStucturesPK"
        Me.chMapSubUnitOutcropMajorStucturesPK.Width = 0
        '
        'chsuoMapSubUnitFK
        '
        Me.chsuoMapSubUnitFK.Text = "MapSubUnitFK"
        Me.chsuoMapSubUnitFK.Width = 0
        '
        'chLayering
        '
        Me.chLayering.Text = "Layering"
        Me.chLayering.Width = 144
        '
        'chLayeringModifier
        '
        Me.chLayeringModifier.Text = "Layering Modifier"
        Me.chLayeringModifier.Width = 101
        '
        'chOutcropType
        '
        Me.chOutcropType.Text = "Outcrop Type"
        Me.chOutcropType.Width = 156
        '
        'chOutcropSizeandShape
        '
        Me.chOutcropSizeandShape.Text = "Outcrop Size and Shape"
        Me.chOutcropSizeandShape.Width = 134
        '
        'chOutcropModifier
        '
        Me.chOutcropModifier.Text = "Outcrop Modifier"
        Me.chOutcropModifier.Width = 101
        '
        'chDeformationBreakage
        '
        Me.chDeformationBreakage.Text = "Deformation Breakage"
        Me.chDeformationBreakage.Width = 120
        '
        'chDeformationModifier
        '
        Me.chDeformationModifier.Text = "DB Modifier"
        Me.chDeformationModifier.Width = 101
        '
        'chGeneralStructureTerms
        '
        Me.chGeneralStructureTerms.Text = "General Structure Terms"
        Me.chGeneralStructureTerms.Width = 120
        '
        'chGeneralStructureModifier
        '
        Me.chGeneralStructureModifier.Text = "GS Modifier"
        Me.chGeneralStructureModifier.Width = 101
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Magenta
        Me.Label14.Location = New System.Drawing.Point(8, 345)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(275, 13)
        Me.Label14.TabIndex = 83
        Me.Label14.Text = "Outcrop Level Major Stuctural Terms of subunit"
        '
        'lsvHSText
        '
        Me.lsvHSText.AllowColumnReorder = True
        Me.lsvHSText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsvHSText.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMapSubUnitHandSampleTexturePK, Me.chsuhstMapSubUnitFK, Me.chPostDepositionProcessAmount, Me.chsuPostDepositionProcessModifier, Me.chCrystalGrainsSizeShape, Me.chCrystalGrainsSizeShapeModifier, Me.chVoidsSizeandShape, Me.chVoidsSizeandShapeModifier, Me.chGeneralTextureTerms, Me.chGeneralTextureTermsModifier})
        Me.lsvHSText.FullRowSelect = True
        Me.lsvHSText.GridLines = True
        Me.lsvHSText.Location = New System.Drawing.Point(11, 249)
        Me.lsvHSText.MultiSelect = False
        Me.lsvHSText.Name = "lsvHSText"
        Me.lsvHSText.Size = New System.Drawing.Size(922, 93)
        Me.lsvHSText.TabIndex = 82
        Me.lsvHSText.UseCompatibleStateImageBehavior = False
        Me.lsvHSText.View = System.Windows.Forms.View.Details
        '
        'chMapSubUnitHandSampleTexturePK
        '
        Me.chMapSubUnitHandSampleTexturePK.Text = "MapSubUnitHandSampleTexturePK"
        Me.chMapSubUnitHandSampleTexturePK.Width = 0
        '
        'chsuhstMapSubUnitFK
        '
        Me.chsuhstMapSubUnitFK.Text = "MapSubUnitFK"
        Me.chsuhstMapSubUnitFK.Width = 0
        '
        'chPostDepositionProcessAmount
        '
        Me.chPostDepositionProcessAmount.Text = "Post Deposition Process Amount"
        Me.chPostDepositionProcessAmount.Width = 169
        '
        'chsuPostDepositionProcessModifier
        '
        Me.chsuPostDepositionProcessModifier.Text = "PDPA Modifier"
        Me.chsuPostDepositionProcessModifier.Width = 126
        '
        'chCrystalGrainsSizeShape
        '
        Me.chCrystalGrainsSizeShape.Text = "Crystal Grains Size Shape"
        Me.chCrystalGrainsSizeShape.Width = 156
        '
        'chCrystalGrainsSizeShapeModifier
        '
        Me.chCrystalGrainsSizeShapeModifier.Text = "CGS Modifier"
        Me.chCrystalGrainsSizeShapeModifier.Width = 101
        '
        'chVoidsSizeandShape
        '
        Me.chVoidsSizeandShape.Text = "Voids Size and Shape"
        Me.chVoidsSizeandShape.Width = 156
        '
        'chVoidsSizeandShapeModifier
        '
        Me.chVoidsSizeandShapeModifier.Text = "VSS Modifier"
        Me.chVoidsSizeandShapeModifier.Width = 95
        '
        'chGeneralTextureTerms
        '
        Me.chGeneralTextureTerms.Text = "General Texture Terms"
        Me.chGeneralTextureTerms.Width = 196
        '
        'chGeneralTextureTermsModifier
        '
        Me.chGeneralTextureTermsModifier.Text = "GT Modifier"
        Me.chGeneralTextureTermsModifier.Width = 95
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Crimson
        Me.Label13.Location = New System.Drawing.Point(8, 233)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(265, 13)
        Me.Label13.TabIndex = 81
        Me.Label13.Text = "Hand Sample Level Textural Terms of subunit"
        '
        'lsvSULithology
        '
        Me.lsvSULithology.AllowColumnReorder = True
        Me.lsvSULithology.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsvSULithology.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMapSubUnitLithologyMineralCompPK, Me.chsulithMapSubUnitFK, Me.chPiecesCrystalsClasts, Me.chPiecesCrystalsClastsModifier, Me.chOpenSpaceFillingComposition, Me.chOpenSpaceFillingCompModifier, Me.chPostDepositionProcessComposition, Me.chPostDepositionProcessModifier, Me.chGeneralCompositionTerms, Me.chGeneralCompModifier})
        Me.lsvSULithology.FullRowSelect = True
        Me.lsvSULithology.GridLines = True
        Me.lsvSULithology.Location = New System.Drawing.Point(11, 137)
        Me.lsvSULithology.MultiSelect = False
        Me.lsvSULithology.Name = "lsvSULithology"
        Me.lsvSULithology.Size = New System.Drawing.Size(922, 93)
        Me.lsvSULithology.TabIndex = 80
        Me.lsvSULithology.UseCompatibleStateImageBehavior = False
        Me.lsvSULithology.View = System.Windows.Forms.View.Details
        '
        'chMapSubUnitLithologyMineralCompPK
        '
        Me.chMapSubUnitLithologyMineralCompPK.Text = "MapSubUnitColorPK"
        Me.chMapSubUnitLithologyMineralCompPK.Width = 0
        '
        'chsulithMapSubUnitFK
        '
        Me.chsulithMapSubUnitFK.Text = "MapSubUnitFK"
        Me.chsulithMapSubUnitFK.Width = 0
        '
        'chPiecesCrystalsClasts
        '
        Me.chPiecesCrystalsClasts.Text = "Pieces Crystals Clasts"
        Me.chPiecesCrystalsClasts.Width = 169
        '
        'chPiecesCrystalsClastsModifier
        '
        Me.chPiecesCrystalsClastsModifier.Text = "PCC Modifier"
        Me.chPiecesCrystalsClastsModifier.Width = 126
        '
        'chOpenSpaceFillingComposition
        '
        Me.chOpenSpaceFillingComposition.Text = "Open Space Filling Composition"
        Me.chOpenSpaceFillingComposition.Width = 167
        '
        'chOpenSpaceFillingCompModifier
        '
        Me.chOpenSpaceFillingCompModifier.Text = "OSF Modifier"
        Me.chOpenSpaceFillingCompModifier.Width = 101
        '
        'chPostDepositionProcessComposition
        '
        Me.chPostDepositionProcessComposition.Text = "Post Deposition Process Composition"
        Me.chPostDepositionProcessComposition.Width = 196
        '
        'chPostDepositionProcessModifier
        '
        Me.chPostDepositionProcessModifier.Text = "PDPC Modifier"
        Me.chPostDepositionProcessModifier.Width = 95
        '
        'chGeneralCompositionTerms
        '
        Me.chGeneralCompositionTerms.Text = "General Composition Terms"
        Me.chGeneralCompositionTerms.Width = 196
        '
        'chGeneralCompModifier
        '
        Me.chGeneralCompModifier.Text = "GC Modifier"
        Me.chGeneralCompModifier.Width = 95
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(8, 121)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(250, 13)
        Me.Label12.TabIndex = 79
        Me.Label12.Text = "Lithology or Mineral Composition of subunit"
        '
        'lsvColors
        '
        Me.lsvColors.AllowColumnReorder = True
        Me.lsvColors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsvColors.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMapSubUnitColorPK, Me.chcMapSubUnitFK, Me.chFreshColorKeyword, Me.chFreshColorModifier, Me.WeatheredColorKey, Me.chWeatheredColorModifier})
        Me.lsvColors.FullRowSelect = True
        Me.lsvColors.GridLines = True
        Me.lsvColors.Location = New System.Drawing.Point(11, 53)
        Me.lsvColors.MultiSelect = False
        Me.lsvColors.Name = "lsvColors"
        Me.lsvColors.Size = New System.Drawing.Size(922, 66)
        Me.lsvColors.TabIndex = 78
        Me.lsvColors.UseCompatibleStateImageBehavior = False
        Me.lsvColors.View = System.Windows.Forms.View.Details
        '
        'chMapSubUnitColorPK
        '
        Me.chMapSubUnitColorPK.Text = "MapSubUnitColorPK"
        Me.chMapSubUnitColorPK.Width = 0
        '
        'chcMapSubUnitFK
        '
        Me.chcMapSubUnitFK.Text = "MapSubUnitFK"
        Me.chcMapSubUnitFK.Width = 0
        '
        'chFreshColorKeyword
        '
        Me.chFreshColorKeyword.Text = "Fresh Color Keyword"
        Me.chFreshColorKeyword.Width = 169
        '
        'chFreshColorModifier
        '
        Me.chFreshColorModifier.Text = "Fresh Color Modifier"
        Me.chFreshColorModifier.Width = 170
        '
        'WeatheredColorKey
        '
        Me.WeatheredColorKey.Text = "Weathered Color Key"
        Me.WeatheredColorKey.Width = 167
        '
        'chWeatheredColorModifier
        '
        Me.chWeatheredColorModifier.Text = "Weathered Color Modifier"
        Me.chWeatheredColorModifier.Width = 160
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(8, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 13)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "SubUnit Colors"
        '
        'txtSubUnitPK
        '
        Me.txtSubUnitPK.Location = New System.Drawing.Point(756, 6)
        Me.txtSubUnitPK.Name = "txtSubUnitPK"
        Me.txtSubUnitPK.Size = New System.Drawing.Size(85, 20)
        Me.txtSubUnitPK.TabIndex = 76
        Me.txtSubUnitPK.Visible = False
        '
        'txtSubUnitModifier
        '
        Me.txtSubUnitModifier.Location = New System.Drawing.Point(450, 6)
        Me.txtSubUnitModifier.Name = "txtSubUnitModifier"
        Me.txtSubUnitModifier.Size = New System.Drawing.Size(260, 20)
        Me.txtSubUnitModifier.TabIndex = 75
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(343, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 13)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "SubUnit Modifier"
        '
        'cboSubUnit
        '
        Me.cboSubUnit.ArrowBoxColor = System.Drawing.SystemColors.Control
        Me.cboSubUnit.ArrowColor = System.Drawing.Color.Black
        Me.cboSubUnit.BindedControl = CType(resources.GetObject("cboSubUnit.BindedControl"), MTGCComboBox.ControlloAssociato)
        Me.cboSubUnit.BorderStyle = MTGCComboBox.TipiBordi.Incassato_Semplice
        Me.cboSubUnit.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboSubUnit.ColumnNum = 3
        Me.cboSubUnit.ColumnWidth = "150;150;0"
        Me.cboSubUnit.DisabledArrowBoxColor = System.Drawing.SystemColors.Control
        Me.cboSubUnit.DisabledArrowColor = System.Drawing.Color.LightGray
        Me.cboSubUnit.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.cboSubUnit.DisabledBorderColor = System.Drawing.SystemColors.InactiveBorder
        Me.cboSubUnit.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.cboSubUnit.DisplayMember = "Text"
        Me.cboSubUnit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboSubUnit.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.cboSubUnit.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.cboSubUnit.DropDownForeColor = System.Drawing.Color.Black
        Me.cboSubUnit.DropDownStyle = MTGCComboBox.CustomDropDownStyle.STANDARD_DropDown_OWNER_DROW_STYLE
        Me.cboSubUnit.DropDownWidth = 720
        Me.cboSubUnit.GridLineColor = System.Drawing.Color.LightGray
        Me.cboSubUnit.GridLineHorizontal = False
        Me.cboSubUnit.GridLineVertical = False
        Me.cboSubUnit.HighlightBorderColor = System.Drawing.Color.Blue
        Me.cboSubUnit.HighlightBorderOnMouseEvents = True
        Me.cboSubUnit.LoadingType = MTGCComboBox.CaricamentoCombo.ComboPieno
        Me.cboSubUnit.Location = New System.Drawing.Point(97, 6)
        Me.cboSubUnit.ManagingFastMouseMoving = True
        Me.cboSubUnit.ManagingFastMouseMovingInterval = 30
        Me.cboSubUnit.Name = "cboSubUnit"
        Me.cboSubUnit.NormalBorderColor = System.Drawing.Color.Black
        Me.cboSubUnit.SelectedItem = Nothing
        Me.cboSubUnit.SelectedValue = Nothing
        Me.cboSubUnit.Size = New System.Drawing.Size(222, 21)
        Me.cboSubUnit.TabIndex = 73
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 13)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "Subunit Name"
        '
        'cmdClose
        '
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClose.Location = New System.Drawing.Point(882, 31)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 63
        Me.cmdClose.Text = "E&xit"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'frmDataDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 540)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtMapUnitName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtMapUnitLbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtRefID)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "frmDataDisplay"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Data Display"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtRefID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMapUnitLbl As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtMapUnitName As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lsvStratAge As System.Windows.Forms.ListView
    Friend WithEvents chAgeInfoPK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMapUnitFK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMinimumStratAge As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMaximumStratAge As System.Windows.Forms.ColumnHeader
    Friend WithEvents chQueriedMinStrat As System.Windows.Forms.ColumnHeader
    Friend WithEvents chQueriedMaxStrat As System.Windows.Forms.ColumnHeader
    Friend WithEvents chStratAgeRelation As System.Windows.Forms.ColumnHeader
    Friend WithEvents chAgeCertainty As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRadioAgePrefix As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRadiometricAge As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRadiometricAgeError As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRadiometricAgeType As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRemMagnetPolarity As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMagnetStratUnit As System.Windows.Forms.ColumnHeader
    Friend WithEvents lsvThickness As System.Windows.Forms.ListView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chThicknessInfoPK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chthkMapUnitFK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMaximumThickness As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMinimumThickness As System.Windows.Forms.ColumnHeader
    Friend WithEvents chTypicalThickness As System.Windows.Forms.ColumnHeader
    Friend WithEvents lsvEnviron As System.Windows.Forms.ListView
    Friend WithEvents chEnvironmentInfoPK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chEnvMapUnitFK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeneticOrigin As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPaleogeomorphology As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeochemistry As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chPetrography As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPaleontology As System.Windows.Forms.ColumnHeader
    Friend WithEvents lsvStratigraphic As System.Windows.Forms.ListView
    Friend WithEvents chStratigraphicInfoPK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chstratMapUnitFK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chTerrane As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGroup As System.Windows.Forms.ColumnHeader
    Friend WithEvents chFormation As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMember As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lsvMapSubUnits As System.Windows.Forms.ListView
    Friend WithEvents chMapSubUnitPK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chmuMapUnitFK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMapSubunitName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMapSubunitModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMapSubunitRelAbund As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMapSubunitThickness As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtSubUnitModifier As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboSubUnit As MTGCComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSubUnitPK As System.Windows.Forms.TextBox
    Friend WithEvents lsvColors As System.Windows.Forms.ListView
    Friend WithEvents chMapSubUnitColorPK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chcMapSubUnitFK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chFreshColorKeyword As System.Windows.Forms.ColumnHeader
    Friend WithEvents chFreshColorModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents WeatheredColorKey As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents chWeatheredColorModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents lsvSULithology As System.Windows.Forms.ListView
    Friend WithEvents chMapSubUnitLithologyMineralCompPK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chsulithMapSubUnitFK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPiecesCrystalsClasts As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPiecesCrystalsClastsModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents chOpenSpaceFillingComposition As System.Windows.Forms.ColumnHeader
    Friend WithEvents chOpenSpaceFillingCompModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chPostDepositionProcessComposition As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPostDepositionProcessModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeneralCompositionTerms As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeneralCompModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents lsvHSText As System.Windows.Forms.ListView
    Friend WithEvents chMapSubUnitHandSampleTexturePK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chsuhstMapSubUnitFK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPostDepositionProcessAmount As System.Windows.Forms.ColumnHeader
    Friend WithEvents chsuPostDepositionProcessModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents chCrystalGrainsSizeShape As System.Windows.Forms.ColumnHeader
    Friend WithEvents chCrystalGrainsSizeShapeModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents chVoidsSizeandShape As System.Windows.Forms.ColumnHeader
    Friend WithEvents chVoidsSizeandShapeModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeneralTextureTerms As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeneralTextureTermsModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lsvOutcrop As System.Windows.Forms.ListView
    Friend WithEvents chMapSubUnitOutcropMajorStucturesPK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chsuoMapSubUnitFK As System.Windows.Forms.ColumnHeader
    Friend WithEvents chLayering As System.Windows.Forms.ColumnHeader
    Friend WithEvents chLayeringModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents chOutcropType As System.Windows.Forms.ColumnHeader
    Friend WithEvents chOutcropSizeandShape As System.Windows.Forms.ColumnHeader
    Friend WithEvents chOutcropModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents chDeformationBreakage As System.Windows.Forms.ColumnHeader
    Friend WithEvents chDeformationModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeneralStructureTerms As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chGeneralStructureModifier As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
