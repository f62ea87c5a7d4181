-- Forms: the UN/LOCODE ports the frmlocodes picker lists (FrmMain and FrmDefaultValues loading / previous port).
CREATE TABLE cat_locodes (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '', country VARCHAR(50) NOT NULL DEFAULT '');
INSERT INTO cat_locodes VALUES ('USMIA','MIAMI','UNITED STATES'),('USHOU','HOUSTON','UNITED STATES'),('USNYC','NEW YORK','UNITED STATES'),
  ('BZBZE','BELIZE CITY','BELIZE'),('MXVER','VERACRUZ','MEXICO'),('CNSHA','SHANGHAI','CHINA'),('GBFXT','FELIXSTOWE','UNITED KINGDOM');
