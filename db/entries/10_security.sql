-- Part 1: security (users, groups, modules, rights, audit), the company and the settings row a login reads.

CREATE TABLE security_groupdefinition (
  group_code VARCHAR(25) NOT NULL PRIMARY KEY,
  description VARCHAR(100) NOT NULL DEFAULT '',
  inactive CHAR(1) NOT NULL DEFAULT 'N'
);

CREATE TABLE security_officers (
  login_name VARCHAR(25) NOT NULL PRIMARY KEY,
  fullname VARCHAR(100) NOT NULL DEFAULT '',
  password VARCHAR(64) NULL,
  group_code VARCHAR(25) NOT NULL DEFAULT '',
  comments VARCHAR(255) NULL,
  created_by VARCHAR(25) NULL,
  date_created DATE NULL,
  closed CHAR(1) NOT NULL DEFAULT 'N',
  auditor CHAR(1) NOT NULL DEFAULT 'N',
  email_address VARCHAR(100) NULL,
  district_code VARCHAR(10) NULL DEFAULT '',
  limit_to_district CHAR(1) NOT NULL DEFAULT 'N',
  show_all CHAR(1) NOT NULL DEFAULT 'N',
  photograph LONGBLOB NULL
);

-- formUsers copies every user save into entries_shadow.security_officers (load.sh creates that database).
CREATE TABLE IF NOT EXISTS entries_shadow.security_officers (
  record_number INT AUTO_INCREMENT PRIMARY KEY,
  login_name VARCHAR(25), fullname VARCHAR(100), group_code VARCHAR(25), comments VARCHAR(255),
  created_by VARCHAR(25), date_created DATE, closed CHAR(1), auditor CHAR(1), email_address VARCHAR(100),
  district_code VARCHAR(10), limit_to_district CHAR(1), show_all CHAR(1)
);

CREATE TABLE security_pages (
  security_page VARCHAR(50) NOT NULL PRIMARY KEY
);

CREATE TABLE security_modules (
  module_name VARCHAR(50) NOT NULL PRIMARY KEY,
  module_description VARCHAR(100) NOT NULL DEFAULT '',
  module_type VARCHAR(25) NOT NULL DEFAULT '',
  page VARCHAR(50) NOT NULL DEFAULT ''
);

CREATE TABLE security_rights (
  group_code VARCHAR(25) NOT NULL,
  module_name VARCHAR(50) NOT NULL,
  rights_status VARCHAR(10) NOT NULL DEFAULT 'ACTIVE',
  selected CHAR(1) NOT NULL DEFAULT 'N',
  PRIMARY KEY (group_code, module_name)
);

CREATE TABLE security_attempts (
  record_number INT AUTO_INCREMENT PRIMARY KEY,
  username VARCHAR(25) NOT NULL,
  starting_date DATETIME NULL,
  ending_date DATETIME NULL,
  ip_address VARCHAR(50) NULL,
  workstation VARCHAR(100) NULL,
  date_performed DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE security_audit_trail (
  record_number INT AUTO_INCREMENT PRIMARY KEY,
  module_name VARCHAR(50) NOT NULL,
  performed_by VARCHAR(100) NOT NULL DEFAULT '',
  date_performed DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE audit_search_modes (
  search_mode VARCHAR(50) NOT NULL PRIMARY KEY,
  description VARCHAR(100) NOT NULL DEFAULT '',
  search_type VARCHAR(10) NOT NULL DEFAULT 'STRING',
  user_supplied CHAR(1) NOT NULL DEFAULT 'Y'
);

CREATE TABLE cat_districts (
  district_code VARCHAR(10) NOT NULL PRIMARY KEY,
  district_name VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE cat_companies (
  company_code VARCHAR(25) NOT NULL PRIMARY KEY,
  company_name VARCHAR(100) NOT NULL DEFAULT '',
  database_name VARCHAR(64) NOT NULL DEFAULT '',
  companylogo LONGBLOB NULL
);

-- The settings row: every column load_global_variables, FrmDefaultValues and sp_cat_default_values read.
CREATE TABLE cat_default_values (
  record_number INT AUTO_INCREMENT PRIMARY KEY,
  CustomerName VARCHAR(100) NOT NULL DEFAULT '',
  BusinessAddress VARCHAR(255) NOT NULL DEFAULT '',
  City VARCHAR(50) NOT NULL DEFAULT '',
  OfficeTelephone VARCHAR(25) NOT NULL DEFAULT '',
  Cellular VARCHAR(25) NOT NULL DEFAULT '',
  EmailAddress VARCHAR(100) NOT NULL DEFAULT '',
  transactiontype VARCHAR(25) NOT NULL DEFAULT '',
  country_code VARCHAR(10) NOT NULL DEFAULT '',
  importer_code VARCHAR(25) NOT NULL DEFAULT '',
  supplier_code VARCHAR(25) NOT NULL DEFAULT '',
  currency_code VARCHAR(10) NOT NULL DEFAULT '',
  local_currency VARCHAR(10) NOT NULL DEFAULT '',
  local_landing_currency VARCHAR(10) NOT NULL DEFAULT '',
  declaration_code VARCHAR(10) NOT NULL DEFAULT '',
  regime_code VARCHAR(10) NOT NULL DEFAULT '',
  loading_code VARCHAR(10) NOT NULL DEFAULT '',
  loading_description VARCHAR(100) NOT NULL DEFAULT '',
  loading_country VARCHAR(50) NOT NULL DEFAULT '',
  lastport_code VARCHAR(10) NOT NULL DEFAULT '',
  previous_description VARCHAR(100) NOT NULL DEFAULT '',
  previous_country VARCHAR(50) NOT NULL DEFAULT '',
  delivery_code VARCHAR(10) NOT NULL DEFAULT '',
  branch_code VARCHAR(10) NOT NULL DEFAULT '',
  payment_code VARCHAR(10) NOT NULL DEFAULT '',
  goods_location_code VARCHAR(10) NOT NULL DEFAULT '',
  office_code VARCHAR(10) NOT NULL DEFAULT '',
  declarant_code VARCHAR(10) NOT NULL DEFAULT '',
  grouping_mode VARCHAR(100) NOT NULL DEFAULT '',
  file_filter VARCHAR(100) NOT NULL DEFAULT '',
  vehicletype_code VARCHAR(10) NOT NULL DEFAULT '',
  destination VARCHAR(10) NOT NULL DEFAULT '',
  customs_department VARCHAR(100) NOT NULL DEFAULT '',
  loss_of_exchange DECIMAL(12,4) NOT NULL DEFAULT 0,
  financial_id INT NOT NULL DEFAULT 0,
  vessel_code VARCHAR(25) NOT NULL DEFAULT '',
  discharge_place VARCHAR(100) NOT NULL DEFAULT '',
  cpc_code VARCHAR(10) NOT NULL DEFAULT '',
  tariff_number VARCHAR(15) NOT NULL DEFAULT '',
  warehouse_code VARCHAR(15) NOT NULL DEFAULT '',
  agreement_code VARCHAR(25) NOT NULL DEFAULT '',
  shipment_docs VARCHAR(10) NOT NULL DEFAULT '',
  inv_department_code VARCHAR(10) NOT NULL DEFAULT '',
  inv_package_code VARCHAR(10) NOT NULL DEFAULT '',
  inv_ec_code VARCHAR(10) NOT NULL DEFAULT '',
  inv_general_code VARCHAR(10) NOT NULL DEFAULT '',
  inv_catalogue_code VARCHAR(10) NOT NULL DEFAULT '',
  inv_net_weight DECIMAL(12,3) NOT NULL DEFAULT 0,
  inv_gross_weight DECIMAL(12,3) NOT NULL DEFAULT 0,
  inv_tariff_number VARCHAR(15) NOT NULL DEFAULT '',
  asycuda_path VARCHAR(255) NOT NULL DEFAULT '',
  alreno_path VARCHAR(255) NOT NULL DEFAULT '',
  export_path VARCHAR(255) NOT NULL DEFAULT '',
  line_length INT NOT NULL DEFAULT 362,
  frombond_supplier VARCHAR(25) NOT NULL DEFAULT '',
  frombond_vessel VARCHAR(25) NOT NULL DEFAULT '',
  lan_exchange DECIMAL(12,4) NOT NULL DEFAULT 1,
  third_schedule DECIMAL(12,4) NOT NULL DEFAULT 0,
  warehouse_limit_days INT NOT NULL DEFAULT 0,
  bol_type_code VARCHAR(10) NOT NULL DEFAULT '',
  bol_nature_code VARCHAR(10) NOT NULL DEFAULT '',
  bol_freight_code VARCHAR(10) NOT NULL DEFAULT '',
  social_fee_code VARCHAR(10) NOT NULL DEFAULT '',
  admin_fee_code VARCHAR(10) NOT NULL DEFAULT '',
  Include_landing CHAR(1) NOT NULL DEFAULT 'N',
  tariff_updated_on DATETIME NOT NULL DEFAULT '2000-01-01 00:00:00',
  display_overleaf_message VARCHAR(10) NOT NULL DEFAULT 'N',
  companylogo LONGBLOB NULL,
  stockimage LONGBLOB NULL,
  emblem LONGBLOB NULL,
  performed_by VARCHAR(25) NOT NULL DEFAULT '',
  date_performed DATETIME NULL
);

-- Seed: the first user ADMIN, password ADMIN12345 (stored as the MD5 hex of the upper-cased password).
INSERT INTO security_groupdefinition (group_code, description, inactive) VALUES ('ADMINISTRATOR', 'System Administrator', 'N');
INSERT INTO security_officers (login_name, fullname, password, group_code, comments, created_by, date_created)
  VALUES ('ADMIN', 'System Administrator', '6566AA9D8126189FDB3218082AA68385', 'ADMINISTRATOR', '', 'ADMIN', CURDATE());

INSERT INTO cat_districts VALUES ('N','NORTH DISTRICT'),('S','SOUTH DISTRICT');

INSERT INTO security_pages (security_page) VALUES
  ('Customs Entries'), ('Warehouse Manager'), ('Purchase Orders'), ('Administrator'), ('Client Accounts'), ('Help');

-- Ribbon items (FormAlreNoMain.secure_application compares the item name upper-cased) and the rights check_rights names.
INSERT INTO security_modules (module_name, module_description, module_type, page) VALUES
  ('BBTNENTRIESMAIN', 'Entries', 'BUTTON', 'Customs Entries'),
  ('BARMENUREPORTS', 'Reports', 'BUTTON', 'Customs Entries'),
  ('BARMENUXML', 'XML File', 'BUTTON', 'Customs Entries'),
  ('BARBUTTONINVOICING', 'Client Invoices', 'BUTTON', 'Customs Entries'),
  ('BBTNWAREHOUSEMANAGER', 'Warehouse Manager', 'BUTTON', 'Warehouse Manager'),
  ('BBTNWAREHOUSEAUDITOR', 'Warehouse Ledgers', 'BUTTON', 'Warehouse Manager'),
  ('BBTNPURCHASEORDERS', 'Purchase Orders', 'BUTTON', 'Purchase Orders'),
  ('BBTNSECURITY', 'System Security', 'BUTTON', 'Administrator'),
  ('BBTNDEFAULTS', 'Default Values', 'BUTTON', 'Administrator'),
  ('BBTNCONTROLS', 'Control Tables', 'BUTTON', 'Administrator'),
  ('BBTNUTILITIES', 'Utilities', 'BUTTON', 'Administrator'),
  ('BBTNCUSTOMERS', 'Client Accounts', 'BUTTON', 'Client Accounts'),
  ('BARBUTTONITEM5', 'Tax and Income Reports', 'BUTTON', 'Client Accounts'),
  ('BBTNREPORTS', 'Reports', 'BUTTON', 'Client Accounts'),
  ('BBTNBILLING', 'Billing', 'BUTTON', 'Client Accounts'),
  ('BBTNLOGIN', 'Login', 'BUTTON', 'Help'),
  ('BBTNABOUT', 'About', 'BUTTON', 'Help'),
  ('BTNHELP', 'Help', 'BUTTON', 'Help'),
  ('CREATE_ORIGINAL', 'Create original entries', 'COMMAND', 'Customs Entries'),
  ('CREATE_BONDED', 'Create bonded entries', 'COMMAND', 'Customs Entries'),
  ('CREATE_REPACKING', 'Create repacking entries', 'COMMAND', 'Customs Entries'),
  ('CREATE_IMPORT', 'Import entry lines', 'COMMAND', 'Customs Entries'),
  ('CREATE_CONSOLIDATE', 'Consolidate entries', 'COMMAND', 'Customs Entries'),
  ('CREATE_POITEM', 'Add purchase order items', 'COMMAND', 'Purchase Orders'),
  ('PRINT_WORKSHEET', 'Print worksheets', 'COMMAND', 'Customs Entries'),
  ('PRINT_CONTAPPL', 'Print continuation applications', 'COMMAND', 'Customs Entries'),
  ('PRINT_CHARGENOTE', 'Print charge notes', 'COMMAND', 'Customs Entries'),
  ('CREATE_TARIFF_ITEM', 'Add tariff items', 'COMMAND', 'Administrator'),
  ('MODIFY_TARIFF_ITEM', 'Change tariff items', 'COMMAND', 'Administrator'),
  ('CREATE_INVENTORY', 'Add inventory items', 'COMMAND', 'Warehouse Manager'),
  ('MODIFY_INVENTORY', 'Change inventory items', 'COMMAND', 'Warehouse Manager');

INSERT INTO cat_companies (company_code, company_name, database_name) VALUES ('ENTRIES', 'Entries Customs Brokerage', 'entries');

-- FormAuditor's search modes (sp_startup_controls): search_type DATE, INTEGER or STRING names the input the user supplies.
INSERT INTO audit_search_modes (search_mode, description, search_type, user_supplied) VALUES
  ('ENTRIES BY DATE', 'Starting and Ending date', 'DATE', 'Y'), ('ENTRY NUMBER', 'Entry Number', 'INTEGER', 'Y'),
  ('USER NAME', 'User Name', 'STRING', 'Y'), ('ALL CHANGES', 'All changes', 'STRING', 'N');

-- The settings row, its codes taken from the control tables' seed rows (20_controls.sql, 25_forms.sql).
INSERT INTO cat_default_values (CustomerName, BusinessAddress, City, transactiontype, country_code, importer_code, supplier_code,
  currency_code, local_currency, local_landing_currency, declaration_code, regime_code, loading_code, loading_description,
  loading_country, lastport_code, previous_description, previous_country, delivery_code, branch_code, payment_code,
  goods_location_code, office_code, declarant_code, grouping_mode, vehicletype_code, destination, financial_id, vessel_code,
  cpc_code, tariff_number, warehouse_code, agreement_code, shipment_docs, inv_department_code, inv_package_code,
  inv_catalogue_code, bol_type_code, bol_nature_code, bol_freight_code, social_fee_code, admin_fee_code, performed_by, date_performed)
  VALUES ('Entries Customs Brokerage', '', '', 'ORIGINAL', 'US', 'IMP001', 'SUP001', 'USD', 'USD', 'BZD', 'IM4', 'IM4', 'USMIA',
  'MIAMI', 'UNITED STATES', 'USMIA', 'MIAMI', 'UNITED STATES', 'FOB', 'BNK-01', 'CASH', 'PORT', 'OF1', 'D01', 'TARIFF GROUPING',
  'NONE', 'BZ', 1, 'V001', '4000', '0000.0000', 'WH1', 'MFN', 'BL', 'GEN', 'CT', 'GEN', '714', '23', 'PP', 'SF', 'AF', 'ADMIN', NOW());
