-- Part 2: control tables, tariff book and rates, importers and suppliers (tables and seed rows).
-- Tables: cat_countries, cat_packages, cat_vehicle_types, cat_departments, cat_banks, cat_bank_branches,
--   cat_currencies, cat_payment_terms, cat_delivery_terms, cat_warehouses, cat_categories, cat_documents,
--   cat_goods_locations, cat_attachment_types, cat_regions, cat_offices, cat_agreements, cat_reporting_units,
--   cat_transport_modes, cat_bol_types, cat_bol_natures, cat_bol_freights, cat_financial_transactions,
--   cat_certificates, cat_regimes, cat_cpcs, cat_customs_procedures, cat_procedure_modes, cat_vessels,
--   cat_declarants, cat_case_conversions, cat_fees_additional, cat_fees_admin, cat_fees_other,
--   cat_social_extensions, cat_tariff_chapters, cat_tariff_book, cat_rates, cat_excise_rates, cat_rrd_rates,
--   cat_importers, cat_suppliers, cat_importer_warehouse.
-- The plain code tables all have (code, description); the generic control-table screen edits those.

CREATE TABLE cat_countries (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_packages (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_vehicle_types (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_departments (code VARCHAR(10) PRIMARY KEY, description VARCHAR(45) NOT NULL DEFAULT '');
CREATE TABLE cat_banks (code VARCHAR(15) PRIMARY KEY, description VARCHAR(45) NOT NULL DEFAULT '');
CREATE TABLE cat_bank_branches (record_number INT AUTO_INCREMENT PRIMARY KEY, bank_code VARCHAR(15) NOT NULL,
  branch_code VARCHAR(15) NOT NULL, branchID VARCHAR(31) NOT NULL UNIQUE, branch_name VARCHAR(45) NOT NULL DEFAULT '',
  address1 VARCHAR(45) NOT NULL DEFAULT '', address2 VARCHAR(45) NOT NULL DEFAULT '', created_by VARCHAR(15) NOT NULL DEFAULT '',
  UNIQUE (bank_code, branch_code));
CREATE TABLE cat_currencies (code VARCHAR(10) PRIMARY KEY, description VARCHAR(45) NOT NULL DEFAULT '',
  exchange_rate DECIMAL(14,6) NOT NULL DEFAULT 1, performed_by VARCHAR(15) NOT NULL DEFAULT '');
CREATE TABLE cat_payment_terms (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_delivery_terms (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_warehouses (code VARCHAR(15) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '',
  location VARCHAR(45) NOT NULL DEFAULT '');
CREATE TABLE cat_categories (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_documents (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_goods_locations (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_attachment_types (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_regions (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_offices (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_agreements (code VARCHAR(25) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_reporting_units (code VARCHAR(10) PRIMARY KEY, description VARCHAR(45) NOT NULL DEFAULT '');
CREATE TABLE cat_transport_modes (transport_code VARCHAR(10) PRIMARY KEY, description VARCHAR(45) NOT NULL DEFAULT '');
CREATE TABLE cat_bol_types (type_code VARCHAR(10) PRIMARY KEY, description VARCHAR(45) NOT NULL DEFAULT '');
CREATE TABLE cat_bol_natures (nature_code VARCHAR(10) PRIMARY KEY, description VARCHAR(45) NOT NULL DEFAULT '');
CREATE TABLE cat_bol_freights (freight_code VARCHAR(10) PRIMARY KEY, description VARCHAR(45) NOT NULL DEFAULT '');
CREATE TABLE cat_financial_transactions (financial_id INT PRIMARY KEY, financial_description VARCHAR(45) NOT NULL DEFAULT '',
  subtransaction VARCHAR(45) NOT NULL DEFAULT '');
CREATE TABLE cat_certificates (code VARCHAR(10) PRIMARY KEY, name VARCHAR(100) NOT NULL DEFAULT '', description TEXT);

CREATE TABLE cat_regimes (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '',
  default_cpc_code VARCHAR(10) NOT NULL DEFAULT '', set_to_zero CHAR(1) NOT NULL DEFAULT 'N', adminfee CHAR(1) NOT NULL DEFAULT 'N',
  requires_duedate CHAR(1) NOT NULL DEFAULT 'N', bond CHAR(1) NOT NULL DEFAULT 'N', social_fee CHAR(1) NOT NULL DEFAULT 'N',
  performed_by VARCHAR(15) NOT NULL DEFAULT '');
CREATE TABLE cat_cpcs (regime VARCHAR(10) NOT NULL, code VARCHAR(10) NOT NULL, description VARCHAR(100) NOT NULL DEFAULT '',
  cfz CHAR(1) NOT NULL DEFAULT 'N', bond CHAR(1) NOT NULL DEFAULT 'N', default_social_fee_code VARCHAR(10) NOT NULL DEFAULT '',
  default_admin_fee_code VARCHAR(10) NOT NULL DEFAULT '', performed_by VARCHAR(15) NOT NULL DEFAULT '', PRIMARY KEY (regime, code));
CREATE TABLE cat_customs_procedures (code VARCHAR(10) PRIMARY KEY, description VARCHAR(100) NOT NULL DEFAULT '',
  id_exemption DECIMAL(7,2) NOT NULL DEFAULT 0, et_exemption DECIMAL(7,2) NOT NULL DEFAULT 0, ex_exemption DECIMAL(7,2) NOT NULL DEFAULT 0,
  gst_exemption DECIMAL(7,2) NOT NULL DEFAULT 0, rrd_exemption DECIMAL(7,2) NOT NULL DEFAULT 0,
  apply_alternate CHAR(1) NOT NULL DEFAULT 'N', performed_by VARCHAR(15) NOT NULL DEFAULT '');
CREATE TABLE cat_procedure_modes (calculation_mode CHAR(1) PRIMARY KEY, description VARCHAR(45) NOT NULL DEFAULT '');
CREATE TABLE cat_vessels (record_number INT AUTO_INCREMENT PRIMARY KEY, vessel_code VARCHAR(10) NOT NULL UNIQUE,
  vessel_name VARCHAR(75) NOT NULL DEFAULT '', country_code VARCHAR(10) NOT NULL DEFAULT '', transport_code VARCHAR(10) NOT NULL DEFAULT '',
  created_by VARCHAR(15) NOT NULL DEFAULT '', performed_by VARCHAR(15) NOT NULL DEFAULT '');
CREATE TABLE cat_declarants (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '',
  street VARCHAR(45) NOT NULL DEFAULT '', city VARCHAR(45) NOT NULL DEFAULT '', district VARCHAR(45) NOT NULL DEFAULT '',
  pobox VARCHAR(25) NOT NULL DEFAULT '', workphone VARCHAR(25) NOT NULL DEFAULT '', fax VARCHAR(25) NOT NULL DEFAULT '',
  cellular VARCHAR(25) NOT NULL DEFAULT '', emailaddress VARCHAR(75) NOT NULL DEFAULT '', acronym VARCHAR(10) NOT NULL DEFAULT '',
  inactive CHAR(1) NOT NULL DEFAULT 'N', signature LONGBLOB NULL, performed_by VARCHAR(15) NOT NULL DEFAULT '');
CREATE TABLE cat_case_conversions (record_number INT AUTO_INCREMENT PRIMARY KEY, description VARCHAR(75) NOT NULL,
  multiplier DECIMAL(14,6) NOT NULL DEFAULT 1, divide_by DECIMAL(14,6) NOT NULL DEFAULT 1);
CREATE TABLE cat_fees_additional (fee_code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '',
  rate DECIMAL(12,4) NOT NULL DEFAULT 0, unit VARCHAR(15) NOT NULL DEFAULT 'CIF', cif CHAR(1) NOT NULL DEFAULT 'Y',
  coefficient DECIMAL(12,4) NOT NULL DEFAULT 0, extension_mode VARCHAR(10) NOT NULL DEFAULT 'REGULAR',
  regime_code VARCHAR(10) NOT NULL DEFAULT 'ALL', cpc_code VARCHAR(10) NOT NULL DEFAULT 'ALL', tariff_no VARCHAR(15) NOT NULL DEFAULT 'ALL',
  performed_by VARCHAR(15) NOT NULL DEFAULT '');
CREATE TABLE cat_fees_admin LIKE cat_fees_additional;
CREATE TABLE cat_fees_other (fee_code VARCHAR(10) PRIMARY KEY, fee_description VARCHAR(45) NOT NULL DEFAULT '',
  fee_amount DECIMAL(12,2) NOT NULL DEFAULT 0, default_cost CHAR(1) NOT NULL DEFAULT 'N', fee_status VARCHAR(10) NOT NULL DEFAULT 'ACTIVE',
  calculate_loss CHAR(1) NOT NULL DEFAULT 'N', apply_gst CHAR(1) NOT NULL DEFAULT 'N', third_schedule CHAR(1) NOT NULL DEFAULT 'N');
CREATE TABLE cat_social_extensions (record_number INT AUTO_INCREMENT PRIMARY KEY, regime_code VARCHAR(10) NOT NULL DEFAULT '',
  cpc_code VARCHAR(10) NOT NULL DEFAULT '', tariff_code VARCHAR(15) NOT NULL DEFAULT '', fee_code VARCHAR(10) NOT NULL DEFAULT '',
  current_status VARCHAR(10) NOT NULL DEFAULT 'ACTIVE', date_created DATETIME NULL, code_type VARCHAR(10) NOT NULL DEFAULT 'SOCIAL');

CREATE TABLE cat_tariff_chapters (chapter CHAR(2) PRIMARY KEY, description VARCHAR(200) NOT NULL DEFAULT '');
-- The flags are as wide as entries_support's (Load from Remote Tariff copies the uploaded sheet's columns into them).
CREATE TABLE cat_tariff_book (tariff_no VARCHAR(15) PRIMARY KEY, item VARCHAR(45) NOT NULL DEFAULT '',
  description VARCHAR(400) NOT NULL DEFAULT '', rpt_unit VARCHAR(10) NOT NULL DEFAULT 'NONE', discontinued VARCHAR(10) NOT NULL DEFAULT 'N',
  price_controlled VARCHAR(10) NOT NULL DEFAULT 'N', license_required VARCHAR(10) NOT NULL DEFAULT 'N',
  supplementary1 VARCHAR(10) NOT NULL DEFAULT 'NONE', supplementary2 VARCHAR(10) NOT NULL DEFAULT 'NONE',
  vin_required VARCHAR(10) NOT NULL DEFAULT 'N', calculation_mode CHAR(1) NOT NULL DEFAULT 'P', rrd_type VARCHAR(10) NOT NULL DEFAULT '',
  date_modified DATETIME NULL);
CREATE TABLE cat_excise_rates (exciserate_id INT PRIMARY KEY, description VARCHAR(45) NOT NULL DEFAULT '',
  ex_rate DECIMAL(12,4) NOT NULL DEFAULT 0, excise_divisor INT NOT NULL DEFAULT 1, ex_symbol VARCHAR(5) NOT NULL DEFAULT '%',
  excise_base VARCHAR(10) NOT NULL DEFAULT 'CIF');
CREATE TABLE cat_rrd_rates (rrdrate_id INT PRIMARY KEY, description VARCHAR(100) NOT NULL DEFAULT '',
  rrd_rate DECIMAL(12,4) NOT NULL DEFAULT 0, rrd_mode CHAR(1) NOT NULL DEFAULT 'P', rrd_base VARCHAR(10) NOT NULL DEFAULT 'P',
  rrd_units DECIMAL(12,4) NOT NULL DEFAULT 0, rrd_base_mode VARCHAR(10) NOT NULL DEFAULT 'P', rrd_rate_applicable CHAR(1) NOT NULL DEFAULT 'Y',
  rate_type VARCHAR(10) NOT NULL DEFAULT '');
CREATE TABLE cat_rates (tariff_no VARCHAR(15) NOT NULL, agreement_code VARCHAR(25) NOT NULL, id_rate DECIMAL(8,2) NOT NULL DEFAULT 0,
  et_rate DECIMAL(8,2) NOT NULL DEFAULT 0, rrdrate_id INT NOT NULL DEFAULT 0, gst_rate DECIMAL(8,2) NOT NULL DEFAULT 0,
  tax_status VARCHAR(10) NOT NULL DEFAULT 'ACTIVE', social_fee VARCHAR(10) NOT NULL DEFAULT '', admin_fee VARCHAR(10) NOT NULL DEFAULT '',
  excise_rate INT NOT NULL DEFAULT 0, performed_by VARCHAR(15) NOT NULL DEFAULT '', date_modified DATETIME NULL,
  PRIMARY KEY (tariff_no, agreement_code));

CREATE TABLE cat_importers (code VARCHAR(15) PRIMARY KEY, name VARCHAR(75) NOT NULL DEFAULT '', street VARCHAR(45) NOT NULL DEFAULT '',
  city VARCHAR(45) NOT NULL DEFAULT '', district VARCHAR(45) NOT NULL DEFAULT '', pobox VARCHAR(25) NOT NULL DEFAULT '',
  phone VARCHAR(25) NOT NULL DEFAULT '', fax VARCHAR(25) NOT NULL DEFAULT '', email VARCHAR(75) NOT NULL DEFAULT '',
  contact VARCHAR(45) NOT NULL DEFAULT '', inactive CHAR(1) NOT NULL DEFAULT 'N', cpc_dutyfree VARCHAR(10) NOT NULL DEFAULT '',
  cpc_dutypaid VARCHAR(10) NOT NULL DEFAULT '', tin_number VARCHAR(25) NOT NULL DEFAULT '', default_account CHAR(1) NOT NULL DEFAULT 'N',
  cellular VARCHAR(25) NOT NULL DEFAULT '', website VARCHAR(75) NOT NULL DEFAULT '', ticker VARCHAR(5) NOT NULL DEFAULT '',
  country_code VARCHAR(10) NOT NULL DEFAULT '', performed_by VARCHAR(15) NOT NULL DEFAULT '', date_modified DATETIME NULL);
CREATE TABLE cat_suppliers LIKE cat_importers;
CREATE TABLE cat_importer_warehouse (importer_code VARCHAR(15) NOT NULL, warehouse_code VARCHAR(15) NOT NULL,
  PRIMARY KEY (importer_code, warehouse_code));

-- Seed rows: a handful of codes per table.
INSERT INTO cat_countries VALUES ('US','UNITED STATES'),('GB','UNITED KINGDOM'),('CN','CHINA'),('MX','MEXICO'),('BZ','BELIZE');
INSERT INTO cat_packages VALUES ('CT','CARTON'),('PK','PACKAGE'),('PL','PALLET'),('BX','BOX');
INSERT INTO cat_vehicle_types VALUES ('NONE','NOT A VEHICLE'),('CAR','PASSENGER CAR'),('TRK','TRUCK');
INSERT INTO cat_departments VALUES ('GEN','GENERAL'),('HW','HARDWARE');
INSERT INTO cat_banks VALUES ('BNK','NATIONAL BANK');
INSERT INTO cat_bank_branches (bank_code, branch_code, branchID, branch_name, address1, address2)
  VALUES ('BNK','01','BNK-01','MAIN BRANCH','1 MAIN STREET','CITY');
INSERT INTO cat_currencies (code, description, exchange_rate) VALUES ('BZD','BELIZE DOLLAR',1),('USD','US DOLLAR',2.0175),('EUR','EURO',2.2);
INSERT INTO cat_payment_terms VALUES ('CASH','CASH'),('CHQ','CHEQUE'),('CRD','CREDIT');
INSERT INTO cat_delivery_terms VALUES ('FOB','FREE ON BOARD'),('CIF','COST INSURANCE FREIGHT'),('EXW','EX WORKS');
INSERT INTO cat_warehouses VALUES ('WH1','MAIN WAREHOUSE','PORT'),('WH2','BONDED WAREHOUSE','AIRPORT');
INSERT INTO cat_categories VALUES ('GEN','GENERAL'),('FOOD','FOOD');
INSERT INTO cat_documents VALUES ('BL','BILL OF LADING'),('AWB','AIR WAYBILL');
INSERT INTO cat_goods_locations VALUES ('PORT','PORT'),('AIR','AIRPORT');
INSERT INTO cat_attachment_types VALUES ('INV','COMMERCIAL INVOICE'),('PKL','PACKING LIST');
INSERT INTO cat_regions VALUES ('N','NORTH'),('S','SOUTH');
INSERT INTO cat_offices VALUES ('OF1','MAIN CUSTOMS OFFICE'),('OF2','AIRPORT OFFICE');
INSERT INTO cat_agreements VALUES ('MFN','MOST FAVOURED NATION'),('CAR','CARIBBEAN COMMUNITY');
INSERT INTO cat_reporting_units VALUES ('NONE','NONE'),('KG','KILOGRAM'),('U','UNITS'),('L','LITRES');
INSERT INTO cat_transport_modes VALUES ('1','SEA'),('4','AIR'),('3','ROAD');
INSERT INTO cat_bol_types VALUES ('714','HOUSE'),('704','MASTER');
INSERT INTO cat_bol_natures VALUES ('23','IMPORT'),('22','EXPORT');
INSERT INTO cat_bol_freights VALUES ('PP','PREPAID'),('CC','COLLECT');
INSERT INTO cat_financial_transactions VALUES (1,'CASH PAYMENT','IMPORT'),(2,'CREDIT ACCOUNT','IMPORT');
INSERT INTO cat_certificates VALUES ('ORG','CERTIFICATE OF ORIGIN','Origin of goods');
INSERT INTO cat_regimes (code, description, default_cpc_code) VALUES ('IM4','HOME USE','4000'),('IM7','WAREHOUSING','7000');
INSERT INTO cat_cpcs (regime, code, description) VALUES ('IM4','4000','HOME USE'),('IM7','7000','INTO WAREHOUSE');
INSERT INTO cat_customs_procedures (code, description) VALUES ('000','NO EXEMPTION');
INSERT INTO cat_procedure_modes VALUES ('N','STANDARD'),('Y','ALTERNATE');
INSERT INTO cat_vessels (vessel_code, vessel_name, country_code, transport_code) VALUES ('V001','SEA TRADER','US','1');
INSERT INTO cat_declarants (code, description) VALUES ('D01','FIRST DECLARANT');
INSERT INTO cat_case_conversions (description, multiplier, divide_by) VALUES ('LITRES TO GALLONS',1,3.785);
INSERT INTO cat_fees_additional (fee_code, description, rate) VALUES ('SF','SOCIAL FEE',1.5);
INSERT INTO cat_fees_admin (fee_code, description, rate) VALUES ('AF','ADMIN FEE',1.0);
INSERT INTO cat_fees_other (fee_code, fee_description, fee_amount, third_schedule) VALUES ('BRK','BROKERAGE',100,'N'),('TRK','TRUCKING',50,'N'),
  ('TSC','THIRD SCHEDULE COST',0,'Y');
INSERT INTO cat_tariff_chapters VALUES ('01','LIVE ANIMALS'),('84','MACHINERY'),('87','VEHICLES');
INSERT INTO cat_excise_rates (exciserate_id, description) VALUES (0,'NO EXCISE');
INSERT INTO cat_rrd_rates (rrdrate_id, description) VALUES (0,'NO REVENUE REPLACEMENT');
INSERT INTO cat_tariff_book (tariff_no, item, description, rpt_unit) VALUES
  ('0000.0000','UNCLASSIFIED','DEFAULT TARIFF (ITEMS PORTED WITHOUT A TARIFF NUMBER)','NONE'),
  ('0101.2100','HORSES','PURE-BRED BREEDING HORSES','U'),('8471.3000','COMPUTERS','PORTABLE COMPUTERS','U');
INSERT INTO cat_rates (tariff_no, agreement_code, id_rate, gst_rate, social_fee, admin_fee) VALUES
  ('0000.0000','MFN',0,12.5,'SF','AF'),('0101.2100','MFN',0,12.5,'SF','AF'),('8471.3000','MFN',5,12.5,'SF','AF');
INSERT INTO cat_importers (code, name, street, city, country_code) VALUES ('IMP001','FIRST IMPORTER','1 MAIN STREET','CITY','BZ');
INSERT INTO cat_suppliers (code, name, street, city, country_code) VALUES ('SUP001','FIRST SUPPLIER','1 EXPORT ROAD','MIAMI','US');
