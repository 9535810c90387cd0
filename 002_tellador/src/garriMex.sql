-- garriMex: Organizer-Hersteller, Druckformulare mit Seitenlagen und Register. Namen wie im garrimexDataSet.
CREATE TABLE tbHersteller (
  HerstellerNr SMALLINT NOT NULL PRIMARY KEY, HerstellerName TEXT(50)
);
CREATE TABLE tbDruckForm (
  FormNr SMALLINT NOT NULL PRIMARY KEY, FormName TEXT(20), QuerFlag YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0, BestellNr TEXT(40), DefaultFontSize REAL
);
-- Lage jeder Organizerseite auf dem Blatt (mm vom Blattrand), FormSeite 0 = Vorderseite, 1 = Rueckseite
CREATE TABLE tbDruckFormSub (
  FormNr SMALLINT NOT NULL REFERENCES tbDruckForm (FormNr), FormSubNr SMALLINT NOT NULL, FormSeite TINYINT NOT NULL,
  RandObenMM REAL, RandUntenMM REAL, RandLinksMM REAL, RandRechtsMM REAL,
  PRIMARY KEY (FormNr, FormSubNr, FormSeite)
);
CREATE TABLE tbHerstellerDruckform (
  HerstellerNr SMALLINT NOT NULL REFERENCES tbHersteller (HerstellerNr), FormNr SMALLINT NOT NULL REFERENCES tbDruckForm (FormNr),
  PRIMARY KEY (HerstellerNr, FormNr)
);
CREATE TABLE tbRegisterName (
  RegisterNr TINYINT NOT NULL PRIMARY KEY, RegisterName TEXT(50)
);
CREATE TABLE tbHerstellerRegister (
  HerstellerNr SMALLINT NOT NULL REFERENCES tbHersteller (HerstellerNr), RegisterNr TINYINT NOT NULL REFERENCES tbRegisterName (RegisterNr),
  PRIMARY KEY (HerstellerNr, RegisterNr)
);
CREATE TABLE tbRegisterBuchstabe (
  RegisterNr TINYINT NOT NULL REFERENCES tbRegisterName (RegisterNr), RegisterBuchstabe TEXT(4) NOT NULL,
  PRIMARY KEY (RegisterNr, RegisterBuchstabe)
);
CREATE VIEW viDruckForm AS
  SELECT tbDruckForm.FormNr, FormName, QuerFlag, BestellNr, DefaultFontSize, FormSubNr, FormSeite, RandObenMM, RandUntenMM, RandLinksMM, RandRechtsMM
  FROM tbDruckForm INNER JOIN tbDruckFormSub ON tbDruckForm.FormNr = tbDruckFormSub.FormNr;
CREATE VIEW viHerstellerDruckform AS
  SELECT tbHersteller.HerstellerNr, HerstellerName, tbDruckForm.FormNr, FormName, QuerFlag, BestellNr, DefaultFontSize
  FROM (tbHersteller INNER JOIN tbHerstellerDruckform ON tbHersteller.HerstellerNr = tbHerstellerDruckform.HerstellerNr)
  INNER JOIN tbDruckForm ON tbHerstellerDruckform.FormNr = tbDruckForm.FormNr;
CREATE VIEW viHerstellerRegistername AS
  SELECT tbHersteller.HerstellerNr, HerstellerName, tbRegisterName.RegisterNr, RegisterName
  FROM (tbHersteller INNER JOIN tbHerstellerRegister ON tbHersteller.HerstellerNr = tbHerstellerRegister.HerstellerNr)
  INNER JOIN tbRegisterName ON tbHerstellerRegister.RegisterNr = tbRegisterName.RegisterNr;

-- Grunddaten: ein Hersteller, ein Formular (A4 hochkant, Lochrand links vorn, rechts hinten), ein Register A-Z
INSERT INTO tbHersteller VALUES (1, 'Standard');
INSERT INTO tbDruckForm VALUES (1, 'A4 Einzelblatt', 0, '-', 8);
INSERT INTO tbDruckFormSub VALUES (1, 1, 0, 15, 15, 25, 10);
INSERT INTO tbDruckFormSub VALUES (1, 1, 1, 15, 15, 10, 25);
INSERT INTO tbHerstellerDruckform VALUES (1, 1);
INSERT INTO tbRegisterName VALUES (1, 'A-Z');
INSERT INTO tbHerstellerRegister VALUES (1, 1);
INSERT INTO tbRegisterBuchstabe VALUES (1, 'A'), (1, 'B'), (1, 'C'), (1, 'D'), (1, 'E'), (1, 'F'), (1, 'G'), (1, 'H'), (1, 'I'),
  (1, 'J'), (1, 'K'), (1, 'L'), (1, 'M'), (1, 'N'), (1, 'O'), (1, 'P'), (1, 'Q'), (1, 'R'), (1, 'S'), (1, 'T'), (1, 'U'),
  (1, 'V'), (1, 'W'), (1, 'X'), (1, 'Y'), (1, 'Z');
