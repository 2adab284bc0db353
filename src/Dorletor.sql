-- The Dorletor database of geologic map references, in SQLite: the tables and columns that
-- the forms read, and the saved queries they run by name, as views. Text compares without
-- regard to case, as in Access. Make a database with: sqlite3 Dorletor.db < src/Dorletor.sql

CREATE TABLE tblRefGeologicInfo (
  [Reference ID code] VARCHAR(25) PRIMARY KEY COLLATE NOCASE,
  [First author] VARCHAR(25) COLLATE NOCASE,
  [Hectant] VARCHAR(10) COLLATE NOCASE,
  [Other authors] VARCHAR(150) COLLATE NOCASE,
  [Publication date] VARCHAR(50) COLLATE NOCASE,
  [Publication title] VARCHAR(200) COLLATE NOCASE,
  [First editor] VARCHAR(50) COLLATE NOCASE,
  [Larger work citation] VARCHAR(200) COLLATE NOCASE,
  [Publication place] VARCHAR(50) COLLATE NOCASE,
  [Originator] VARCHAR(50) COLLATE NOCASE,
  [Series name] VARCHAR(50) COLLATE NOCASE,
  [Issue identification] VARCHAR(50) COLLATE NOCASE,
  [Map identifier] VARCHAR(50) COLLATE NOCASE,
  [Geospatial format] VARCHAR(50) COLLATE NOCASE,
  [MAPINFO_ID] INT,
  [Processing method] VARCHAR(50) COLLATE NOCASE,
  [Processing scale] INT,
  [Processing date] DATETIME,
  [Reference map scale] VARCHAR(15) COLLATE NOCASE,
  [Reference map media] VARCHAR(50) COLLATE NOCASE,
  [Reference map projection] VARCHAR(50) COLLATE NOCASE,
  [Base map name] VARCHAR(50) COLLATE NOCASE,
  [Base map scale] VARCHAR(15) COLLATE NOCASE,
  [Base map date] VARCHAR(50) COLLATE NOCASE,
  [Base map media] VARCHAR(50) COLLATE NOCASE,
  [North bounding coordinate] DOUBLE,
  [South bounding coordinate] DOUBLE,
  [East bounding coordinate] DOUBLE,
  [West bounding coordinate] DOUBLE
);
CREATE TABLE tblMapUnit (
  [MapUnitPK] INTEGER PRIMARY KEY,
  [ReferenceIDcode] VARCHAR(25) COLLATE NOCASE,
  [MapUnitLabel] TEXT COLLATE NOCASE,
  [MapUnitName] TEXT COLLATE NOCASE
);
CREATE TABLE tblMapSubUnit (
  [MapSubUnitPK] INTEGER PRIMARY KEY,
  [MapUnitFK] INTEGER,
  [MapSubunitName] TEXT COLLATE NOCASE,
  [MapSubunitModifier] TEXT COLLATE NOCASE,
  [MapSubunitRelAbund] TEXT COLLATE NOCASE,
  [MapSubunitThickness] TEXT COLLATE NOCASE
);
CREATE TABLE tblAge (
  [AgeInfoPK] INTEGER PRIMARY KEY,
  [MapUnitFK] INTEGER,
  [MinimumStratAge] TEXT COLLATE NOCASE,
  [MaximumStratAge] TEXT COLLATE NOCASE,
  [QueriedMinStrat] TEXT COLLATE NOCASE,
  [QueriedMaxStrat] TEXT COLLATE NOCASE,
  [StratAgeRelation] TEXT COLLATE NOCASE,
  [AgeCertainty] TEXT COLLATE NOCASE,
  [RadioAgePrefix] TEXT COLLATE NOCASE,
  [RadiometricAge] TEXT COLLATE NOCASE,
  [RadiometricAgeError] TEXT COLLATE NOCASE,
  [RadiometricAgeType] TEXT COLLATE NOCASE,
  [RemMagnetPolarity] TEXT COLLATE NOCASE,
  [MagnetStratUnit] TEXT COLLATE NOCASE
);
CREATE TABLE tblThickness (
  [ThicknessInfoPK] INTEGER PRIMARY KEY,
  [MapUnitFK] INTEGER,
  [MaximumThickness] TEXT COLLATE NOCASE,
  [MinimumThickness] TEXT COLLATE NOCASE,
  [TypicalThickness] TEXT COLLATE NOCASE
);
CREATE TABLE tblEnvironment (
  [EnvironmentInfoPK] INTEGER PRIMARY KEY,
  [MapUnitFK] INTEGER,
  [GeneticOrigin] TEXT COLLATE NOCASE,
  [Paleogeomorphology] TEXT COLLATE NOCASE,
  [Geochemistry] BOOLEAN,
  [Petrography] BOOLEAN,
  [Paleontology] BOOLEAN
);
CREATE TABLE tblStratigraphic (
  [StratigraphicInfoPK] INTEGER PRIMARY KEY,
  [MapUnitFK] INTEGER,
  [Terrane] TEXT COLLATE NOCASE,
  [Group] TEXT COLLATE NOCASE,
  [Formation] TEXT COLLATE NOCASE,
  [Member] TEXT COLLATE NOCASE
);
CREATE TABLE tblMapSubUnitColors (
  [MapSubUnitColorPK] INTEGER PRIMARY KEY,
  [MapSubUnitFK] INTEGER,
  [FreshColorKeyword] TEXT COLLATE NOCASE,
  [FreshColorModifier] TEXT COLLATE NOCASE,
  [WeatheredColorKey] TEXT COLLATE NOCASE,
  [WeatheredColorModifier] TEXT COLLATE NOCASE
);
CREATE TABLE tblMapSubUnitLithologyMineralComp (
  [MapSubUnitLithologyMineralCompPK] INTEGER PRIMARY KEY,
  [MapSubUnitFK] INTEGER,
  [PiecesCrystalsClasts] TEXT COLLATE NOCASE,
  [PiecesCrystalsClastsModifier] TEXT COLLATE NOCASE,
  [OpenSpaceFillingComposition] TEXT COLLATE NOCASE,
  [OpenSpaceFillingCompModifier] TEXT COLLATE NOCASE,
  [PostDepositionProcessComposition] TEXT COLLATE NOCASE,
  [PostDepositionProcessModifier] TEXT COLLATE NOCASE,
  [GeneralCompositionTerms] TEXT COLLATE NOCASE,
  [GeneralCompModifier] TEXT COLLATE NOCASE,
  [BackgroundFillingCompModifier] TEXT COLLATE NOCASE,
  [AlterationModifier] TEXT COLLATE NOCASE
);
CREATE TABLE tblMapSubUnitHandSampleTexture (
  [MapSubUnitHandSampleTexturePK] INTEGER PRIMARY KEY,
  [MapSubUnitFK] INTEGER,
  [PostDepositionProcessAmount] TEXT COLLATE NOCASE,
  [PostDepositionProcessModifier] TEXT COLLATE NOCASE,
  [CrystalGrainsSizeShape] TEXT COLLATE NOCASE,
  [CrystalGrainsSizeShapeModifier] TEXT COLLATE NOCASE,
  [VoidsSizeandShape] TEXT COLLATE NOCASE,
  [VoidsSizeandShapeModifier] TEXT COLLATE NOCASE,
  [GeneralTextureTerms] TEXT COLLATE NOCASE,
  [GeneralTextureTermsModifier] TEXT COLLATE NOCASE
);
CREATE TABLE tblMapSubUnitOutcropMajorStuctures (
  [MapSubUnitOutcropMajorStucturesPK] INTEGER PRIMARY KEY,
  [MapSubUnitFK] INTEGER,
  [Layering] TEXT COLLATE NOCASE,
  [LayeringModifier] TEXT COLLATE NOCASE,
  [OutcropType] TEXT COLLATE NOCASE,
  [OutcropSizeandShape] TEXT COLLATE NOCASE,
  [OutcropModifier] TEXT COLLATE NOCASE,
  [DeformationBreakage] TEXT COLLATE NOCASE,
  [DeformationModifier] TEXT COLLATE NOCASE,
  [GeneralStructureTerms] TEXT COLLATE NOCASE,
  [General StructureModifier] TEXT COLLATE NOCASE
);

CREATE VIEW qryRefGeoInfo AS SELECT * FROM tblRefGeologicInfo;

-- The search lists: the distinct values in the data, sorted.
CREATE VIEW qryHectant AS
  SELECT DISTINCT [Hectant] AS [distHectant] FROM tblRefGeologicInfo WHERE [Hectant] <> ''
  ORDER BY 1;
CREATE VIEW qrySeriesName AS
  SELECT DISTINCT [Series name] AS [Series name] FROM tblRefGeologicInfo WHERE [Series name] <> ''
  ORDER BY 1;
CREATE VIEW qryOriginator AS
  SELECT DISTINCT [Originator] AS [Originator] FROM tblRefGeologicInfo WHERE [Originator] <> ''
  ORDER BY 1;
CREATE VIEW qryGeospatialFormat AS
  SELECT DISTINCT [Geospatial format] AS [Geospatial format] FROM tblRefGeologicInfo WHERE [Geospatial format] <> ''
  ORDER BY 1;
CREATE VIEW qryMinimumStratAge AS
  SELECT DISTINCT [MinimumStratAge] AS [Minimum stratigraphic age] FROM tblAge WHERE [MinimumStratAge] <> ''
  ORDER BY 1;
CREATE VIEW qryMaximumStratAge AS
  SELECT DISTINCT [MaximumStratAge] AS [Maximum stratigraphic age] FROM tblAge WHERE [MaximumStratAge] <> ''
  ORDER BY 1;
CREATE VIEW qryQueriedStratAge AS
  SELECT DISTINCT [QueriedMinStrat] AS [Queried stratigraphic age] FROM tblAge WHERE [QueriedMinStrat] <> ''
  UNION SELECT DISTINCT [QueriedMaxStrat] FROM tblAge WHERE [QueriedMaxStrat] <> ''
  ORDER BY 1;
CREATE VIEW qryStratAgeRelation AS
  SELECT DISTINCT [StratAgeRelation] AS [Stratigraphic age relation] FROM tblAge WHERE [StratAgeRelation] <> ''
  ORDER BY 1;
CREATE VIEW qryAgeCertainty AS
  SELECT DISTINCT [AgeCertainty] AS [Age certainty] FROM tblAge WHERE [AgeCertainty] <> ''
  ORDER BY 1;
CREATE VIEW qryRadioAgePrefix AS
  SELECT DISTINCT [RadioAgePrefix] AS [Radiometric age prefix] FROM tblAge WHERE [RadioAgePrefix] <> ''
  ORDER BY 1;
CREATE VIEW qryRadioAgeType AS
  SELECT DISTINCT [RadiometricAgeType] AS [Radiometric age type] FROM tblAge WHERE [RadiometricAgeType] <> ''
  ORDER BY 1;
CREATE VIEW qryRemMagPolar AS
  SELECT DISTINCT [RemMagnetPolarity] AS [Remnant magnetic polarity] FROM tblAge WHERE [RemMagnetPolarity] <> ''
  ORDER BY 1;
CREATE VIEW qryGeneticOrigin AS
  SELECT DISTINCT [GeneticOrigin] AS [GeneticEnvironmentOrigin] FROM tblEnvironment WHERE [GeneticOrigin] <> ''
  ORDER BY 1;
CREATE VIEW qryPaleogeomorphology AS
  SELECT DISTINCT [Paleogeomorphology] AS [Paleogeomorphology] FROM tblEnvironment WHERE [Paleogeomorphology] <> ''
  ORDER BY 1;
CREATE VIEW qryColorKey AS
  SELECT DISTINCT [FreshColorKeyword] AS [ColorKeyword] FROM tblMapSubUnitColors WHERE [FreshColorKeyword] <> ''
  UNION SELECT DISTINCT [WeatheredColorKey] FROM tblMapSubUnitColors WHERE [WeatheredColorKey] <> ''
  ORDER BY 1;
CREATE VIEW qryLayering AS
  SELECT DISTINCT [Layering] AS [Layering] FROM tblMapSubUnitOutcropMajorStuctures WHERE [Layering] <> ''
  ORDER BY 1;
CREATE VIEW qryOutcropType AS
  SELECT DISTINCT [OutcropType] AS [Outcrop type] FROM tblMapSubUnitOutcropMajorStuctures WHERE [OutcropType] <> ''
  ORDER BY 1;
CREATE VIEW qryOutcropSizeShape AS
  SELECT DISTINCT [OutcropSizeandShape] AS [OutcropSizeShape] FROM tblMapSubUnitOutcropMajorStuctures WHERE [OutcropSizeandShape] <> ''
  ORDER BY 1;
CREATE VIEW qryDeformationBreakage AS
  SELECT DISTINCT [DeformationBreakage] AS [Deform_Break] FROM tblMapSubUnitOutcropMajorStuctures WHERE [DeformationBreakage] <> ''
  ORDER BY 1;
CREATE VIEW qryGenStructure AS
  SELECT DISTINCT [GeneralStructureTerms] AS [General structures] FROM tblMapSubUnitOutcropMajorStuctures WHERE [GeneralStructureTerms] <> ''
  ORDER BY 1;
CREATE VIEW qryPostDepProc AS
  SELECT DISTINCT [PostDepositionProcessAmount] AS [PostDepositionProcess] FROM tblMapSubUnitHandSampleTexture WHERE [PostDepositionProcessAmount] <> ''
  UNION SELECT DISTINCT [PostDepositionProcessComposition] FROM tblMapSubUnitLithologyMineralComp WHERE [PostDepositionProcessComposition] <> ''
  ORDER BY 1;
CREATE VIEW qryCrysGrainsSizeShape AS
  SELECT DISTINCT [CrystalGrainsSizeShape] AS [CrystalsGrainsSizeShape] FROM tblMapSubUnitHandSampleTexture WHERE [CrystalGrainsSizeShape] <> ''
  ORDER BY 1;
CREATE VIEW qryVoids AS
  SELECT DISTINCT [VoidsSizeandShape] AS [Voids] FROM tblMapSubUnitHandSampleTexture WHERE [VoidsSizeandShape] <> ''
  ORDER BY 1;
CREATE VIEW qryGeneralTexture AS
  SELECT DISTINCT [GeneralTextureTerms] AS [GeneralTexture] FROM tblMapSubUnitHandSampleTexture WHERE [GeneralTextureTerms] <> ''
  ORDER BY 1;
CREATE VIEW qryPieceCrysClast AS
  SELECT DISTINCT [PiecesCrystalsClasts] AS [PiecesCrysClasts] FROM tblMapSubUnitLithologyMineralComp WHERE [PiecesCrystalsClasts] <> ''
  ORDER BY 1;
CREATE VIEW qryOpenSpaceFilling AS
  SELECT DISTINCT [OpenSpaceFillingComposition] AS [OpenSpaceFilling] FROM tblMapSubUnitLithologyMineralComp WHERE [OpenSpaceFillingComposition] <> ''
  ORDER BY 1;
CREATE VIEW qryGeneralComp AS
  SELECT DISTINCT [GeneralCompositionTerms] AS [General Composition] FROM tblMapSubUnitLithologyMineralComp WHERE [GeneralCompositionTerms] <> ''
  ORDER BY 1;
