-- Three references with their map units and subunits, loaded after src/Dorletor.sql.
INSERT INTO tblRefGeologicInfo ([Reference ID code], [First author], Hectant, [Publication date], [Publication title], Originator, [Series name], [Geospatial format], [Processing date], [North bounding coordinate]) VALUES
  ('SMITJA', 'Smith, J.A.', 'NW', '1990', 'Geology of the Alpha quadrangle', 'State Survey', 'Bulletin', 'map', '1999-05-01', 45.5),
  ('JONEBB', 'Jones, B.B.', 'SE', '2001', 'Basalts of the Beta area', 'University', 'Open-File', 'database', NULL, NULL),
  ('BROWCC', 'Brown, C.C.', 'NW', 'Unpub.', 'Gamma creek mapping', 'State Survey', 'Bulletin', 'map', NULL, NULL);
INSERT INTO tblMapUnit VALUES
  (1, 'SMITJA', 'Tb', 'Basalt'), (2, 'SMITJA', 'Qal', 'Terrace gravel'), (3, 'JONEBB', 'Tc', 'Columbia River Basalt'),
  (4, 'BROWCC', 'Ks', 'Sandstone'), (5, 'SMITJA', 'Qal', 'Alluvium');
INSERT INTO tblMapSubUnit VALUES
  (10, 5, 'gravel', 'coarse', 'major', '2 m'), (11, 5, 'sand', 'fine', 'minor', '1 m'), (12, 3, 'flow', 'vesicular', 'major', '30 m'),
  (13, 4, 'sandstone', NULL, 'major', '5 m');
INSERT INTO tblAge VALUES
  (1, 5, 'Holocene', 'Pleistocene', 'Holocene?', '', '', 'certain', '', '', '', '', '', ''),
  (2, 3, 'Miocene', 'Miocene', '', 'Oligocene?', 'and', 'probable', '~', '15', '1', 'Ar-Ar', 'normal', 'C5'),
  (3, 2, 'Pleistocene', 'Pleistocene', '', '', '', '', '', '', '', '', '', '');
INSERT INTO tblThickness VALUES (1, 5, '10', '2', '5'), (2, 3, '40', '20', '30'), (3, 3, '50', '20', '35');
INSERT INTO tblEnvironment VALUES (1, 5, 'fluvial', 'valley floor', 1, 0, 0), (2, 3, 'volcanic', 'plateau', 1, 1, 0);
INSERT INTO tblStratigraphic VALUES (1, 3, '', 'Columbia River', 'Grande Ronde', '');
INSERT INTO tblMapSubUnitColors VALUES
  (1, 10, 'gray', 'light', 'brown', 'dark'), (2, 11, 'tan', '', 'buff', ''), (3, 12, 'black', '', 'red', '');
INSERT INTO tblMapSubUnitLithologyMineralComp VALUES
  (1, 10, 'quartz', 'rounded', '', '', '', '', '', '', '', ''),
  (2, 12, 'plagioclase', '', 'zeolite', '', 'clay', '', 'mineralized', '', '', '');
INSERT INTO tblMapSubUnitHandSampleTexture VALUES
  (1, 10, 'induration', 'weak', 'pebbles', '', '', '', '', ''), (2, 11, '', '', '', '', '', '', 'loose', ''),
  (3, 12, 'alteration', '', 'fine-grained', '', 'vesicles', '', '', '');
INSERT INTO tblMapSubUnitOutcropMajorStuctures VALUES
  (1, 10, 'bedded', 'thin', 'terrace', '', '', '', '', '', ''),
  (2, 12, 'flows', '', 'cliff', 'columnar', '', 'jointed', '', 'imbricate', 'weak');
