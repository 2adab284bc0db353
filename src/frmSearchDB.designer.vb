<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearchDB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Firstauthor As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Hectant As MTGCComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboSeekRefID As MTGCComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PublicationdateFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PublicationdateTo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Publicationtitle As System.Windows.Forms.TextBox
    Friend WithEvents Firsteditor As System.Windows.Forms.TextBox
    Friend WithEvents Publicationplace As System.Windows.Forms.TextBox
    Friend WithEvents Geospatialformat As MTGCComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Originator As MTGCComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Seriesname As MTGCComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents lsvResults As System.Windows.Forms.ListView
    Friend WithEvents chFirstAuthor As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRefID As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPubTitle As System.Windows.Forms.ColumnHeader
    Friend WithEvents chHectant As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPubDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUnitLbl As System.Windows.Forms.ColumnHeader
    Friend WithEvents chSubUnit As System.Windows.Forms.ColumnHeader
    Friend WithEvents chSubUnitMod As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMapUnitName As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents StratAgeRelation As MTGCComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents QueriedMaxStrat As MTGCComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents QueriedMinStrat As MTGCComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents MaximumStratAge As MTGCComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MinimumStratAge As MTGCComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RemMagnetPolarity As MTGCComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RadiometricAgeType As MTGCComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RadioAgePrefix As MTGCComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents AgeCertainty As MTGCComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Paleogeomorphology As MTGCComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GeneticOrigin As MTGCComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Paleontology As System.Windows.Forms.CheckBox
    Friend WithEvents Petrography As System.Windows.Forms.CheckBox
    Friend WithEvents Geochemistry As System.Windows.Forms.CheckBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents MaximumThickness As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents MinimumThickness As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents MtgcComboBox1 As MTGCComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents MtgcComboBox2 As MTGCComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents MtgcComboBox3 As MTGCComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents MtgcComboBox4 As MTGCComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents MtgcComboBox5 As MTGCComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents MtgcComboBox6 As MTGCComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents MtgcComboBox7 As MTGCComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents MtgcComboBox8 As MTGCComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents MtgcComboBox9 As MTGCComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents MtgcComboBox10 As MTGCComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents MtgcComboBox11 As MTGCComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TypicalThickness As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Formation As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Group As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Terrane As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Member As System.Windows.Forms.TextBox
    Friend WithEvents WeatheredColorKey As MTGCComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents FreshColorKeyword As MTGCComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents FreshColorModifier As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents WeatheredColorModifier As System.Windows.Forms.TextBox
    Friend WithEvents OutcropType As MTGCComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Layering As MTGCComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents LayeringModifier As System.Windows.Forms.TextBox
    Friend WithEvents OutcropSizeandShape As MTGCComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents DeformationModifier As System.Windows.Forms.TextBox
    Friend WithEvents DeformationBreakage As MTGCComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents OutcropModifier As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents GeneralStructureModifier As System.Windows.Forms.TextBox
    Friend WithEvents GeneralStructureTerms As MTGCComboBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents cmdClear2 As System.Windows.Forms.Button
    Friend WithEvents cmdSearch2 As System.Windows.Forms.Button
    Friend WithEvents GeneralTextureTerms As MTGCComboBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents VoidsSizeandShape As MTGCComboBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents CrystalGrainsSizeShape As MTGCComboBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents PostDepositionProcessAmount As MTGCComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents GeneralTextureTermsModifier As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents VoidsSizeandShapeModifier As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents CrystalGrainsSizeShapeModifier As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents PostDepositionProcessModifier As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents GeneralCompModifier As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents AlterationModifier As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents BackgroundFillingCompModifier As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents PiecesCrystalsClastsModifier As System.Windows.Forms.TextBox
    Friend WithEvents GeneralCompositionTerms As MTGCComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents PostDepositionProcessComposition As MTGCComboBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents OpenSpaceFillingComposition As MTGCComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents PiecesCrystalsClasts As MTGCComboBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents cmdClear3 As System.Windows.Forms.Button
    Friend WithEvents cmdSearch3 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents lblRecCount As System.Windows.Forms.Label
End Class
