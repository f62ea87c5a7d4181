-- Part 3: customs entries (header, declaration bodies, item lines, summary, duties, attachments, certificates).
-- Money and rates are DECIMAL; codes VARCHAR with '' defaults, so the program's "& """ reads stay simple.

CREATE TABLE data_entry_sequence (id INT PRIMARY KEY, last_number INT NOT NULL DEFAULT 0);

CREATE TABLE data_entryheader (
  entry_no INT PRIMARY KEY, transaction_type VARCHAR(15) NOT NULL DEFAULT '', country_origin VARCHAR(10) NOT NULL DEFAULT '',
  importer_code VARCHAR(15) NOT NULL DEFAULT '', supplier_code VARCHAR(15) NOT NULL DEFAULT '', default_currency VARCHAR(10) NOT NULL DEFAULT '',
  declaration_type VARCHAR(10) NOT NULL DEFAULT '', last_port VARCHAR(10) NOT NULL DEFAULT '', delivery_term VARCHAR(10) NOT NULL DEFAULT '',
  bank_branch VARCHAR(31) NOT NULL DEFAULT '', payment_term VARCHAR(10) NOT NULL DEFAULT '', goods_location VARCHAR(10) NOT NULL DEFAULT '',
  customs_office VARCHAR(10) NOT NULL DEFAULT '', declarant_code VARCHAR(10) NOT NULL DEFAULT '', loading_port VARCHAR(10) NOT NULL DEFAULT '',
  discharge_place VARCHAR(45) NOT NULL DEFAULT '', manifest_reference VARCHAR(25) NOT NULL DEFAULT '', invoice_number VARCHAR(25) NOT NULL DEFAULT '',
  reference_number VARCHAR(25) NOT NULL DEFAULT '', arrival_date DATETIME NULL, invoice_date DATETIME NULL, document_date DATETIME NULL,
  inventory_mode CHAR(1) NOT NULL DEFAULT 'N', created_by VARCHAR(15) NOT NULL DEFAULT '', date_created DATETIME NULL,
  used_by VARCHAR(15) NOT NULL DEFAULT '', line_count INT NOT NULL DEFAULT 0, entry_status VARCHAR(15) NOT NULL DEFAULT 'OPEN',
  vessel_code VARCHAR(10) NOT NULL DEFAULT '', total_fob DECIMAL(16,2) NOT NULL DEFAULT 0,
  insurance DECIMAL(14,2) NOT NULL DEFAULT 0, freight DECIMAL(14,2) NOT NULL DEFAULT 0, drayage DECIMAL(14,2) NOT NULL DEFAULT 0,
  other_charges DECIMAL(14,2) NOT NULL DEFAULT 0, landing_charge DECIMAL(14,2) NOT NULL DEFAULT 0,
  fob_xch_rate DECIMAL(14,6) NOT NULL DEFAULT 1, ins_xch_rate DECIMAL(14,6) NOT NULL DEFAULT 1, frt_xch_rate DECIMAL(14,6) NOT NULL DEFAULT 1,
  dra_xch_rate DECIMAL(14,6) NOT NULL DEFAULT 1, oth_xch_rate DECIMAL(14,6) NOT NULL DEFAULT 1, lan_xch_rate DECIMAL(14,6) NOT NULL DEFAULT 1,
  ins_xch_currency VARCHAR(10) NOT NULL DEFAULT '', frt_xch_currency VARCHAR(10) NOT NULL DEFAULT '', dra_xch_currency VARCHAR(10) NOT NULL DEFAULT '',
  oth_xch_currency VARCHAR(10) NOT NULL DEFAULT '', lan_xch_currency VARCHAR(10) NOT NULL DEFAULT '',
  grouping_mode VARCHAR(100) NOT NULL DEFAULT 'UNGROUPED', entry_ratio DECIMAL(18,8) NOT NULL DEFAULT 0, bz_ratio DECIMAL(18,8) NOT NULL DEFAULT 0,
  freight_ratio DECIMAL(18,8) NOT NULL DEFAULT 0, insurance_ratio DECIMAL(18,8) NOT NULL DEFAULT 0, drayage_ratio DECIMAL(18,8) NOT NULL DEFAULT 0,
  other_ratio DECIMAL(18,8) NOT NULL DEFAULT 0, landing_gst DECIMAL(14,2) NOT NULL DEFAULT 0, agreement_code VARCHAR(25) NOT NULL DEFAULT '',
  document_type_code VARCHAR(10) NOT NULL DEFAULT '', document_number VARCHAR(25) NOT NULL DEFAULT '', container_number VARCHAR(45) NOT NULL DEFAULT '',
  due_date DATETIME NULL, sequence_number INT NOT NULL DEFAULT 0, last_invoice VARCHAR(25) NOT NULL DEFAULT '', comments TEXT,
  cargo_description VARCHAR(100) NOT NULL DEFAULT '', representative VARCHAR(75) NOT NULL DEFAULT '', destination VARCHAR(10) NOT NULL DEFAULT '',
  financial_id INT NOT NULL DEFAULT 0, loss_rate DECIMAL(12,4) NOT NULL DEFAULT 0, consignment_description VARCHAR(100) NOT NULL DEFAULT '',
  actual_dropoff DATETIME NULL, master_document VARCHAR(25) NOT NULL DEFAULT '', departure_date DATETIME NULL,
  bol_nature_code VARCHAR(10) NOT NULL DEFAULT '', bol_type_code VARCHAR(10) NOT NULL DEFAULT '', bol_freight_code VARCHAR(10) NOT NULL DEFAULT '',
  voyage VARCHAR(25) NOT NULL DEFAULT '', master_start_number INT NOT NULL DEFAULT 0, total_weight DECIMAL(14,3) NOT NULL DEFAULT 0,
  total_packages INT NOT NULL DEFAULT 0, container_count INT NOT NULL DEFAULT 0, payment_date DATETIME NULL, cargo_delivery DATETIME NULL,
  entry_assessed DATETIME NULL, declaration_date DATETIME NULL, date_of_exit DATETIME NULL,
  modified CHAR(1) NOT NULL DEFAULT 'Y', assessed CHAR(1) NOT NULL DEFAULT 'N');

-- One row per change of a header (the audit grid of FrmMain).
CREATE TABLE data_entryheader_audit (rowid INT AUTO_INCREMENT PRIMARY KEY, entry_no INT NOT NULL, operation VARCHAR(25) NOT NULL DEFAULT '',
  performed_by VARCHAR(15) NOT NULL DEFAULT '', date_performed DATETIME NULL, importer_code VARCHAR(15), supplier_code VARCHAR(15),
  country_origin VARCHAR(10), default_currency VARCHAR(10), declaration_type VARCHAR(10), delivery_term VARCHAR(10), bank_branch VARCHAR(31),
  payment_term VARCHAR(10), goods_location VARCHAR(10), customs_office VARCHAR(10), declarant_code VARCHAR(10), Loading_port VARCHAR(10),
  Discharge_place VARCHAR(45), Manifest_reference VARCHAR(25), invoice_number VARCHAR(25), reference_number VARCHAR(25), arrival_date DATETIME,
  document_date DATETIME, entry_status VARCHAR(15), agreement_code VARCHAR(25), representative VARCHAR(75), KEY (entry_no));

-- A declaration body: one per entry_code (part) of an entry.
CREATE TABLE data_entry_bodies (entry_no INT NOT NULL, entry_code INT NOT NULL, line_number INT NOT NULL DEFAULT 0,
  supplier_code VARCHAR(15) NOT NULL DEFAULT '', supplier VARCHAR(75) NOT NULL DEFAULT '', supplier_address VARCHAR(100) NOT NULL DEFAULT '',
  supplier_city VARCHAR(45) NOT NULL DEFAULT '', consignee VARCHAR(75) NOT NULL DEFAULT '', consignee_address VARCHAR(100) NOT NULL DEFAULT '',
  consignee_city VARCHAR(45) NOT NULL DEFAULT '', payment_code VARCHAR(10) NOT NULL DEFAULT '', marks_numbers1 VARCHAR(100) NOT NULL DEFAULT '',
  marks_numbers2 VARCHAR(100) NOT NULL DEFAULT '', regime_code VARCHAR(10) NOT NULL DEFAULT '', page_count INT NOT NULL DEFAULT 0,
  items_count INT NOT NULL DEFAULT 0, top_message VARCHAR(100) NOT NULL DEFAULT '', comments TEXT, package_count INT NOT NULL DEFAULT 0,
  customs_office VARCHAR(10) NOT NULL DEFAULT '', currency_code VARCHAR(10) NOT NULL DEFAULT '', exchange_rate DECIMAL(14,6) NOT NULL DEFAULT 1,
  document_type VARCHAR(10) NOT NULL DEFAULT '', document_number VARCHAR(25) NOT NULL DEFAULT '', country_code VARCHAR(10) NOT NULL DEFAULT '',
  container_number VARCHAR(45) NOT NULL DEFAULT '', transport_vessel VARCHAR(10) NOT NULL DEFAULT '', declarant_code VARCHAR(10) NOT NULL DEFAULT '',
  manifest_reference VARCHAR(25) NOT NULL DEFAULT '', arrival_date DATETIME NULL, due_date DATETIME NULL, assessment_no VARCHAR(25) NOT NULL DEFAULT '',
  assessment_date DATETIME NULL, date_paid DATETIME NULL, date_delivered DATETIME NULL, assessment_status VARCHAR(15) NOT NULL DEFAULT 'UNAPPROVED',
  entry_status VARCHAR(15) NOT NULL DEFAULT 'ACTIVE', PRIMARY KEY (entry_no, entry_code));

CREATE TABLE data_entry_items (record_number INT AUTO_INCREMENT PRIMARY KEY, entry_no INT NOT NULL, invoice_number VARCHAR(25) NOT NULL DEFAULT '',
  invoice_page INT NOT NULL DEFAULT 0, invoice_date DATETIME NULL, line_number INT NOT NULL DEFAULT 0, stock_no VARCHAR(20) NOT NULL DEFAULT '',
  tariff_no VARCHAR(15) NOT NULL DEFAULT '', quantity DECIMAL(14,3) NOT NULL DEFAULT 0, description VARCHAR(400) NOT NULL DEFAULT '',
  packages DECIMAL(12,2) NOT NULL DEFAULT 0, invoice_amount DECIMAL(14,2) NOT NULL DEFAULT 0, additional_charge DECIMAL(14,2) NOT NULL DEFAULT 0,
  discount DECIMAL(14,2) NOT NULL DEFAULT 0, supplier_fob DECIMAL(14,2) NOT NULL DEFAULT 0, currency_code VARCHAR(10) NOT NULL DEFAULT '',
  exchange_rate DECIMAL(14,6) NOT NULL DEFAULT 1, entry_group INT NOT NULL DEFAULT 0, alternate_group INT NOT NULL DEFAULT 0,
  gross_weight DECIMAL(14,3) NOT NULL DEFAULT 0, net_weight DECIMAL(14,3) NOT NULL DEFAULT 0, package_code VARCHAR(10) NOT NULL DEFAULT '',
  regime_code VARCHAR(10) NOT NULL DEFAULT '', cpc_code VARCHAR(10) NOT NULL DEFAULT '', procedure_code VARCHAR(10) NOT NULL DEFAULT '',
  ec_code VARCHAR(10) NOT NULL DEFAULT '', suppl_weight DECIMAL(14,3) NOT NULL DEFAULT 0, suppl_desc VARCHAR(15) NOT NULL DEFAULT '',
  suppl_weight_unit VARCHAR(15) NOT NULL DEFAULT '', suppl_qty DECIMAL(14,3) NOT NULL DEFAULT 0, entry_code INT NOT NULL DEFAULT 1,
  country_code VARCHAR(10) NOT NULL DEFAULT '', rpt_unit VARCHAR(10) NOT NULL DEFAULT '', preceeding_code VARCHAR(45) NOT NULL DEFAULT '',
  purchase_order VARCHAR(15) NOT NULL DEFAULT '', license_number VARCHAR(25) NOT NULL DEFAULT '', bond CHAR(1) NOT NULL DEFAULT 'N',
  natl_status VARCHAR(25) NOT NULL DEFAULT '', calculation_mode CHAR(1) NOT NULL DEFAULT 'P',
  id_rate DECIMAL(12,4) NOT NULL DEFAULT 0, gst_rate DECIMAL(12,4) NOT NULL DEFAULT 0, et_rate DECIMAL(12,4) NOT NULL DEFAULT 0,
  rrd_rate DECIMAL(12,4) NOT NULL DEFAULT 0, rrd_mode CHAR(1) NOT NULL DEFAULT 'P', rrd_unit DECIMAL(12,4) NOT NULL DEFAULT 0,
  rrdrate_id INT NOT NULL DEFAULT 0, excise_rate DECIMAL(12,4) NOT NULL DEFAULT 0, excise_mode VARCHAR(5) NOT NULL DEFAULT 'P',
  excise_divisor INT NOT NULL DEFAULT 1, exciserate_id INT NOT NULL DEFAULT 0,
  id_rate_exemption DECIMAL(7,2) NOT NULL DEFAULT 0, gst_rate_exemption DECIMAL(7,2) NOT NULL DEFAULT 0, et_rate_exemption DECIMAL(7,2) NOT NULL DEFAULT 0,
  rrd_rate_exemption DECIMAL(7,2) NOT NULL DEFAULT 0, excise_rate_exemption DECIMAL(7,2) NOT NULL DEFAULT 0,
  id_taxes DECIMAL(14,2) NULL, gst_taxes DECIMAL(14,2) NULL, et_taxes DECIMAL(14,2) NULL, rrd_taxes DECIMAL(14,2) NULL,
  excise_taxes DECIMAL(14,2) NOT NULL DEFAULT 0, social_fee DECIMAL(14,2) NULL, admin_fee DECIMAL(14,2) NULL, gst_lc DECIMAL(14,2) NOT NULL DEFAULT 0,
  social_fee_code VARCHAR(10) NOT NULL DEFAULT '', admin_fee_code VARCHAR(10) NOT NULL DEFAULT '',
  cif_value DECIMAL(14,2) NOT NULL DEFAULT 0, freight DECIMAL(14,2) NOT NULL DEFAULT 0, insurance DECIMAL(14,2) NOT NULL DEFAULT 0,
  drayage DECIMAL(14,2) NOT NULL DEFAULT 0, other DECIMAL(14,2) NOT NULL DEFAULT 0, packing_list DECIMAL(12,2) NOT NULL DEFAULT 0,
  stock_quantity DECIMAL(14,3) NOT NULL DEFAULT 0, local_cost DECIMAL(14,2) NOT NULL DEFAULT 0, foreign_cost DECIMAL(14,2) NOT NULL DEFAULT 0,
  local_cost_global DECIMAL(14,2) NOT NULL DEFAULT 0, local_cost_item DECIMAL(14,2) NOT NULL DEFAULT 0, shipment_cost DECIMAL(14,2) NOT NULL DEFAULT 0,
  unit_cost DECIMAL(14,4) NOT NULL DEFAULT 0, stk_adjusted_cost DECIMAL(14,4) NOT NULL DEFAULT 0, unit_less_gst DECIMAL(14,4) NOT NULL DEFAULT 0,
  each_less_gst DECIMAL(14,4) NOT NULL DEFAULT 0, net_us_each DECIMAL(14,4) NOT NULL DEFAULT 0, pct_incr DECIMAL(8,2) NOT NULL DEFAULT 0,
  price_increase CHAR(1) NOT NULL DEFAULT 'N', selection CHAR(1) NOT NULL DEFAULT 'N', temp_1 CHAR(1) NOT NULL DEFAULT 'N',
  flagged CHAR(1) NOT NULL DEFAULT 'N', cleared CHAR(1) NOT NULL DEFAULT 'N', error_comments TEXT,
  supplier_code VARCHAR(15) NOT NULL DEFAULT '', bonding_number INT NOT NULL DEFAULT 0, source_entry INT NOT NULL DEFAULT 0,
  consolidator_id INT NOT NULL DEFAULT 0, upc_code VARCHAR(20) NOT NULL DEFAULT '',
  vin_number VARCHAR(25) NULL, vehicle_year VARCHAR(4) NOT NULL DEFAULT '', vehicle_make VARCHAR(45) NOT NULL DEFAULT '',
  vehicle_color VARCHAR(45) NOT NULL DEFAULT '', vehicle_mileage VARCHAR(10) NOT NULL DEFAULT '', vehicle_gvw DECIMAL(12,2) NOT NULL DEFAULT 0,
  vehicle_enginecapacity VARCHAR(25) NOT NULL DEFAULT '', vehicle_class VARCHAR(25) NOT NULL DEFAULT '', vehicle_passengers INT NOT NULL DEFAULT 0,
  vehicle_license VARCHAR(15) NOT NULL DEFAULT '', bill_of_sale VARCHAR(25) NOT NULL DEFAULT '', vehicle_price DECIMAL(14,2) NOT NULL DEFAULT 0,
  vehicle_type VARCHAR(15) NOT NULL DEFAULT '', engine_size VARCHAR(15) NOT NULL DEFAULT '', created_by VARCHAR(15) NOT NULL DEFAULT '',
  KEY (entry_no, line_number));

-- FormDeletions copies a line here with "insert ... select *", so the layout is that of data_entry_items.
CREATE TABLE data_entry_items_deleted LIKE data_entry_items;
ALTER TABLE data_entry_items_deleted MODIFY record_number INT NOT NULL, DROP PRIMARY KEY, ADD KEY (record_number);

-- Build Entry Summary writes one row per group (utilities.build_entry_summary).
CREATE TABLE data_entry_summary (record_number INT AUTO_INCREMENT PRIMARY KEY, entry_no INT NOT NULL, entry_code INT NOT NULL DEFAULT 1,
  invoice_group INT NOT NULL DEFAULT 0, alternate_group INT NOT NULL DEFAULT 0, description VARCHAR(400) NOT NULL DEFAULT '',
  license_number VARCHAR(25) NOT NULL DEFAULT '', id_rate DECIMAL(12,4) DEFAULT 0, gst_rate DECIMAL(12,4) DEFAULT 0, et_rate DECIMAL(12,4) DEFAULT 0,
  rrd_rate DECIMAL(12,4) DEFAULT 0, rrd_mode VARCHAR(10) DEFAULT 'P', preceeding_code VARCHAR(45) NOT NULL DEFAULT '', tariff_no VARCHAR(15) NOT NULL DEFAULT '',
  currency_code VARCHAR(10) DEFAULT '', exchange_rate DECIMAL(14,6) DEFAULT 1, regime_code VARCHAR(10) DEFAULT '', suppl_desc VARCHAR(15) DEFAULT '',
  quantity DECIMAL(14,3) DEFAULT 0, packages DECIMAL(12,2) DEFAULT 0, gross_weight DECIMAL(14,3) DEFAULT 0, net_weight DECIMAL(14,3) DEFAULT 0,
  invoice_amount DECIMAL(14,2) DEFAULT 0, additional_charge DECIMAL(14,2) DEFAULT 0, discount DECIMAL(14,2) DEFAULT 0,
  suppl_weight DECIMAL(14,3) DEFAULT 0, suppl_qty DECIMAL(14,3) DEFAULT 0, packing_list DECIMAL(12,2) DEFAULT 0,
  id_taxes DECIMAL(14,2) DEFAULT 0, gst_taxes DECIMAL(14,2) DEFAULT 0, et_taxes DECIMAL(14,2) DEFAULT 0, rrd_taxes DECIMAL(14,2) DEFAULT 0,
  excise_taxes DECIMAL(14,2) DEFAULT 0, social_fee DECIMAL(14,2) DEFAULT 0, admin_fee DECIMAL(14,2) DEFAULT 0,
  cif_value DECIMAL(14,2) DEFAULT 0, freight DECIMAL(14,2) DEFAULT 0, insurance DECIMAL(14,2) DEFAULT 0,
  cpc_code VARCHAR(10) DEFAULT '', procedure_code VARCHAR(10) DEFAULT '', ec_code VARCHAR(10) DEFAULT '', package_code VARCHAR(10) DEFAULT '',
  rpt_unit VARCHAR(10) DEFAULT '', agreement_code VARCHAR(25) DEFAULT '', country_code VARCHAR(10) DEFAULT '', preceeding_whouse VARCHAR(15) DEFAULT '',
  suppl_weight_unit VARCHAR(15) DEFAULT '', rrdrate_id INT DEFAULT 0, exciserate_id INT DEFAULT 0,
  id_rate_exemption DECIMAL(7,2) DEFAULT 0, excise_mode VARCHAR(5) DEFAULT 'P', excise_rate_exemption DECIMAL(7,2) DEFAULT 0, excise_divisor INT DEFAULT 1,
  rrd_rate_exemption DECIMAL(7,2) DEFAULT 0, excise_rate DECIMAL(12,4) DEFAULT 0, rrd_unit DECIMAL(12,4) DEFAULT 0, calculation_mode CHAR(1) DEFAULT 'P',
  consolidator_id INT DEFAULT 0, et_rate_exemption DECIMAL(7,2) DEFAULT 0, gst_rate_exemption DECIMAL(7,2) DEFAULT 0,
  vin_number VARCHAR(25) NULL, vehicle_year VARCHAR(4) DEFAULT '', vehicle_make VARCHAR(45) DEFAULT '', vehicle_color VARCHAR(45) DEFAULT '',
  vehicle_mileage VARCHAR(10) DEFAULT '', vehicle_gvw DECIMAL(12,2) DEFAULT 0, vehicle_enginecapacity VARCHAR(25) DEFAULT '',
  vehicle_class VARCHAR(25) DEFAULT '', vehicle_passengers INT DEFAULT 0, vehicle_license VARCHAR(15) DEFAULT '', bill_of_sale VARCHAR(25) DEFAULT '',
  vehicle_price DECIMAL(14,2) DEFAULT 0, vehicle_type VARCHAR(15) DEFAULT '', engine_size VARCHAR(15) DEFAULT '', KEY (entry_no, entry_code));

-- One row per exempted duty of a line (tax codes 0 import, 1 environmental, 2 excise, 3 sales tax, 4 revenue replacement).
CREATE TABLE data_entry_duties (rowid INT AUTO_INCREMENT PRIMARY KEY, entry_no INT NOT NULL, entry_code INT NOT NULL DEFAULT 1,
  line_number INT NOT NULL DEFAULT 0, tax_code INT NOT NULL DEFAULT 0, tax_percentage DECIMAL(12,4) NOT NULL DEFAULT 0,
  exemption_rate DECIMAL(7,2) NOT NULL DEFAULT 0, calculation_mode VARCHAR(5) NOT NULL DEFAULT 'P', calculation_unit VARCHAR(15) NOT NULL DEFAULT '0',
  taxes DECIMAL(14,2) NOT NULL DEFAULT 0, original_taxes DECIMAL(14,2) NOT NULL DEFAULT 0, document_type VARCHAR(15) NOT NULL DEFAULT 'ENTRY',
  KEY (entry_no, line_number));

CREATE TABLE data_entry_attachments (attachment_id INT AUTO_INCREMENT PRIMARY KEY, entry_no INT NOT NULL, entry_code INT NOT NULL DEFAULT 1,
  code VARCHAR(10) NOT NULL DEFAULT '', reference VARCHAR(45) NOT NULL DEFAULT '', document_date DATETIME NULL, attach_all CHAR(1) NOT NULL DEFAULT 'N',
  created_by VARCHAR(15) NOT NULL DEFAULT '', KEY (entry_no));

CREATE TABLE data_entry_certificates (rowid INT AUTO_INCREMENT PRIMARY KEY, entry_no INT NOT NULL, entry_code INT NOT NULL DEFAULT 1,
  certificate_code VARCHAR(10) NOT NULL DEFAULT '', certificate TEXT, created_by VARCHAR(15) NOT NULL DEFAULT '', KEY (entry_no));

-- The counter sp_sequence_entrynumber draws from; the first entry is 1001.
INSERT INTO data_entry_sequence VALUES (1, 1000);

-- The grouping modes Build Entry Summary offers (FrmMain.cbogroupingmode); check_grouping = 'Y' refuses lines with a preceding document.
CREATE TABLE cat_grouping_modes (grouping_mode VARCHAR(100) PRIMARY KEY, description VARCHAR(100) NOT NULL DEFAULT '',
  check_grouping CHAR(1) NOT NULL DEFAULT 'N', sort_order INT NOT NULL DEFAULT 0);
INSERT INTO cat_grouping_modes VALUES ('TARIFF GROUPING', 'TARIFF GROUPING', 'Y', 1), ('INVOICE SEQUENCE', 'INVOICE SEQUENCE', 'N', 2),
  ('COUNTRY GROUPING', 'COUNTRY GROUPING', 'Y', 3), ('LINE ITEM', 'LINE ITEM', 'N', 4), ('NO GROUPING', 'NO GROUPING', 'N', 5);

-- Item lines held for import into an entry (frmEntryLines' Held Items grid): packed is the line's package code, valid_pkg its check.
CREATE TABLE temp_hofius_download (record_number INT AUTO_INCREMENT PRIMARY KEY, entry_no INT NOT NULL, packed VARCHAR(10) NOT NULL DEFAULT '',
  valid_pkg CHAR(1) NOT NULL DEFAULT 'N', KEY (entry_no));
