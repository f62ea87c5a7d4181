-- Part 4: costings, purchase orders, inventory, bonded warehouse, bills, consignment notes, porting (tables and seed rows).
CREATE TABLE cat_counters (counter_name VARCHAR(20) PRIMARY KEY, last_number BIGINT NOT NULL DEFAULT 0);
CREATE TABLE cat_cost_calculation_modes (calculation_code VARCHAR(10) PRIMARY KEY, description VARCHAR(45) NOT NULL DEFAULT '');
CREATE TABLE cat_cost_sheet_defaults (wholesale_rate DECIMAL(12,4) NOT NULL DEFAULT 0, inbond_rate DECIMAL(12,4) NOT NULL DEFAULT 1);
CREATE TABLE cat_billing_defaults (gst_rate DECIMAL(8,2) NOT NULL DEFAULT 0);
CREATE TABLE cat_consignment_destinations (code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE cat_freight_instructions (freight_mode VARCHAR(25) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');

-- Costings: one row per cost (record_number is the batch number), its spread over the entry lines in data_entry_additional.
CREATE TABLE data_entry_costings (record_number BIGINT PRIMARY KEY, entry_no INT NOT NULL, scope VARCHAR(10) NOT NULL DEFAULT 'ENTRY',
  document_number VARCHAR(25) NOT NULL DEFAULT '', cost DECIMAL(14,2) NOT NULL DEFAULT 0, ratio DECIMAL(20,10) NOT NULL DEFAULT 0,
  calculation_mode VARCHAR(10) NOT NULL DEFAULT 'CIF', item_code VARCHAR(10) NOT NULL DEFAULT '', loss_rate DECIMAL(12,4) NOT NULL DEFAULT 0,
  date_created DATETIME NULL, KEY (entry_no));
CREATE TABLE data_entry_additional (line_id INT AUTO_INCREMENT PRIMARY KEY, batch_number BIGINT NOT NULL, entry_no INT NOT NULL,
  entry_line_number INT NOT NULL, document_number VARCHAR(25) NOT NULL DEFAULT '', fee_amount DECIMAL(14,2) NOT NULL DEFAULT 0,
  ratio DECIMAL(20,10) NOT NULL DEFAULT 0, KEY (entry_no), KEY (batch_number));
CREATE TABLE temp_cost_sheet (entry_no INT NOT NULL, created_by VARCHAR(25) NOT NULL, entry_line_number INT NOT NULL,
  amount DECIMAL(14,2) NOT NULL DEFAULT 0, loss_of_exchange DECIMAL(12,4) NOT NULL DEFAULT 0, wholesale_rate DECIMAL(12,4) NOT NULL DEFAULT 0,
  inbond_rate DECIMAL(12,4) NOT NULL DEFAULT 1, PRIMARY KEY (entry_no, created_by, entry_line_number));

CREATE TABLE data_purchase_orders (order_number INT PRIMARY KEY, date_issued DATETIME NULL, current_status VARCHAR(15) NOT NULL DEFAULT 'OPEN',
  username VARCHAR(15) NOT NULL DEFAULT '', comments VARCHAR(100) NOT NULL DEFAULT '', freight DECIMAL(14,2) NOT NULL DEFAULT 0,
  xchrate DECIMAL(14,6) NOT NULL DEFAULT 1, entry_ratio DECIMAL(20,10) NOT NULL DEFAULT 0, fob_value DECIMAL(14,2) NOT NULL DEFAULT 0,
  supplier_code VARCHAR(10) NOT NULL DEFAULT '', country VARCHAR(2) NOT NULL DEFAULT '', reference VARCHAR(15) NOT NULL DEFAULT '',
  insurance_rate DECIMAL(12,4) NOT NULL DEFAULT 0, insurance DECIMAL(14,2) NOT NULL DEFAULT 0, expected_arrival DATETIME NULL,
  expected_vessel VARCHAR(45) NOT NULL DEFAULT '', entry_number INT NOT NULL DEFAULT 0, currency_code VARCHAR(10) NOT NULL DEFAULT '',
  agreement_code VARCHAR(10) NOT NULL DEFAULT '', document_type VARCHAR(10) NOT NULL DEFAULT '', document_number VARCHAR(25) NOT NULL DEFAULT '',
  invoice_number VARCHAR(25) NOT NULL DEFAULT '', regime_code VARCHAR(10) NOT NULL DEFAULT '');
CREATE TABLE data_purchase_orders_items (line_no INT AUTO_INCREMENT PRIMARY KEY, order_number INT NOT NULL, stock_no VARCHAR(20) NOT NULL DEFAULT '',
  quantity INT NOT NULL DEFAULT 0, price DECIMAL(14,4) NOT NULL DEFAULT 0, date_added DATETIME NULL, username VARCHAR(15) NOT NULL DEFAULT '',
  import_duty DECIMAL(8,2) NOT NULL DEFAULT 0, gst DECIMAL(8,2) NOT NULL DEFAULT 0, rrd DECIMAL(8,2) NOT NULL DEFAULT 0, et DECIMAL(8,2) NOT NULL DEFAULT 0,
  received INT NOT NULL DEFAULT 0, tariff_no VARCHAR(15) NOT NULL DEFAULT '', bonded CHAR(1) NOT NULL DEFAULT 'N', exciserate_id INT NOT NULL DEFAULT 0,
  package_code VARCHAR(10) NOT NULL DEFAULT '', agreement_code VARCHAR(25) NOT NULL DEFAULT '', gross_weight DECIMAL(14,3) NOT NULL DEFAULT 0,
  net_weight DECIMAL(14,3) NOT NULL DEFAULT 0, cif_value DECIMAL(14,2) NOT NULL DEFAULT 0, id_taxes DECIMAL(14,2) NOT NULL DEFAULT 0,
  gst_taxes DECIMAL(14,2) NOT NULL DEFAULT 0, et_taxes DECIMAL(14,2) NOT NULL DEFAULT 0, rrd_taxes DECIMAL(14,2) NOT NULL DEFAULT 0,
  excise_taxes DECIMAL(14,2) NOT NULL DEFAULT 0, KEY (order_number));

CREATE TABLE cat_inventory (stock_no VARCHAR(20) PRIMARY KEY, department_code VARCHAR(10) NOT NULL DEFAULT '', item_name VARCHAR(75) NOT NULL DEFAULT '',
  other_name VARCHAR(120) NOT NULL DEFAULT '', package_code VARCHAR(10) NOT NULL DEFAULT '', stock_quantity DECIMAL(14,3) NOT NULL DEFAULT 1,
  net_weight DECIMAL(14,3) NOT NULL DEFAULT 0, gross_weight DECIMAL(14,3) NOT NULL DEFAULT 0, tariff_no VARCHAR(15) NOT NULL DEFAULT '',
  ec_code VARCHAR(10) NOT NULL DEFAULT '', cpc_code VARCHAR(10) NOT NULL DEFAULT '', wholesale DECIMAL(14,2) NOT NULL DEFAULT 0,
  warehouse_code VARCHAR(15) NOT NULL DEFAULT '', baha CHAR(1) NOT NULL DEFAULT 'N', control_retail DECIMAL(14,2) NOT NULL DEFAULT 0,
  control_wholesale DECIMAL(14,2) NOT NULL DEFAULT 0, regime_code VARCHAR(10) NOT NULL DEFAULT '', supplier_code VARCHAR(15) NOT NULL DEFAULT '',
  country_code VARCHAR(10) NOT NULL DEFAULT '', reorder_number VARCHAR(25) NOT NULL DEFAULT '', procedure_code VARCHAR(10) NOT NULL DEFAULT '',
  catalogue_code VARCHAR(10) NOT NULL DEFAULT '', retail DECIMAL(14,2) NOT NULL DEFAULT 0, local_cost DECIMAL(14,4) NOT NULL DEFAULT 0,
  foreign_cost DECIMAL(14,4) NOT NULL DEFAULT 0, markup DECIMAL(8,2) NOT NULL DEFAULT 0, discontinued CHAR(1) NOT NULL DEFAULT 'N',
  date_introduced DATETIME NULL, performed_by VARCHAR(25) NOT NULL DEFAULT '', date_modified DATETIME NULL, KEY (tariff_no));
CREATE TABLE data_searches (record_number INT AUTO_INCREMENT PRIMARY KEY, stock_no VARCHAR(25) NULL, item VARCHAR(120) NULL,
  package_code VARCHAR(10) NULL, department_code VARCHAR(10) NULL, warehouse_code VARCHAR(15) NULL, country_code VARCHAR(10) NULL,
  `current_user` VARCHAR(25) NULL, date_created TIMESTAMP NOT NULL DEFAULT CURRENT_TIMESTAMP);

-- Bonded warehouse: one ledger row per line received into bond (bonding_number), withdrawals reduce it.
CREATE TABLE data_warehouse_ledger (record_number INT AUTO_INCREMENT PRIMARY KEY, bonding_number BIGINT NOT NULL DEFAULT 0,
  entry_no INT NOT NULL, entry_code VARCHAR(5) NOT NULL DEFAULT '', line_number INT NOT NULL DEFAULT 0, item_record INT NOT NULL DEFAULT 0,
  stock_no VARCHAR(20) NOT NULL DEFAULT '', tariff_no VARCHAR(15) NOT NULL DEFAULT '', description VARCHAR(400) NOT NULL DEFAULT '',
  quantity DECIMAL(14,3) NOT NULL DEFAULT 0, quantity_out DECIMAL(14,3) NOT NULL DEFAULT 0, packages DECIMAL(14,3) NOT NULL DEFAULT 0,
  gross_weight DECIMAL(14,3) NOT NULL DEFAULT 0, net_weight DECIMAL(14,3) NOT NULL DEFAULT 0, package_code VARCHAR(10) NOT NULL DEFAULT '',
  invoice_number VARCHAR(25) NOT NULL DEFAULT '', invoice_date DATETIME NULL, invoice_amount DECIMAL(14,2) NOT NULL DEFAULT 0,
  additional_charge DECIMAL(14,2) NOT NULL DEFAULT 0, discount DECIMAL(14,2) NOT NULL DEFAULT 0, freight DECIMAL(14,2) NOT NULL DEFAULT 0,
  insurance DECIMAL(14,2) NOT NULL DEFAULT 0, cif_value DECIMAL(14,2) NOT NULL DEFAULT 0, currency_code VARCHAR(10) NOT NULL DEFAULT '',
  regime_code VARCHAR(10) NOT NULL DEFAULT '', cpc_code VARCHAR(10) NOT NULL DEFAULT '', procedure_code VARCHAR(10) NOT NULL DEFAULT '',
  country_code VARCHAR(10) NOT NULL DEFAULT '', id_rate DECIMAL(8,2) NOT NULL DEFAULT 0, gst_rate DECIMAL(8,2) NOT NULL DEFAULT 0,
  et_rate DECIMAL(8,2) NOT NULL DEFAULT 0, rrd_rate DECIMAL(8,2) NOT NULL DEFAULT 0, id_taxes DECIMAL(14,2) NOT NULL DEFAULT 0,
  gst_taxes DECIMAL(14,2) NOT NULL DEFAULT 0, et_taxes DECIMAL(14,2) NOT NULL DEFAULT 0, rrd_taxes DECIMAL(14,2) NOT NULL DEFAULT 0,
  suppl_weight DECIMAL(14,3) NOT NULL DEFAULT 0, suppl_desc VARCHAR(15) NOT NULL DEFAULT '', suppl_qty DECIMAL(14,3) NOT NULL DEFAULT 0,
  vin_number VARCHAR(25) NOT NULL DEFAULT '', alternate_group INT NOT NULL DEFAULT 0, assessment_number VARCHAR(25) NOT NULL DEFAULT '',
  assessment_date DATETIME NULL, warehouse_code VARCHAR(15) NOT NULL DEFAULT '', supplier_code VARCHAR(15) NOT NULL DEFAULT '',
  repacking_quantity INT NOT NULL DEFAULT 0, created_by VARCHAR(25) NOT NULL DEFAULT '', date_created DATETIME NULL,
  KEY (entry_no), KEY (bonding_number), KEY (assessment_number));
CREATE TABLE data_warehouse_withdrawals (record_number INT AUTO_INCREMENT PRIMARY KEY, bonding_number BIGINT NOT NULL, entry_no INT NOT NULL,
  quantity_out DECIMAL(14,3) NOT NULL DEFAULT 0, date_created DATETIME NULL, KEY (bonding_number));
CREATE TABLE data_master_warehouse (entry_no INT PRIMARY KEY, date_created DATETIME NULL);

CREATE TABLE data_bills (bill_no INT AUTO_INCREMENT PRIMARY KEY, payment_terms VARCHAR(10) NOT NULL DEFAULT '', issued_to VARCHAR(75) NOT NULL DEFAULT '',
  invoice_total DECIMAL(14,2) NOT NULL DEFAULT 0, gst_taxes DECIMAL(14,2) NOT NULL DEFAULT 0, line_count INT NOT NULL DEFAULT 0,
  comments VARCHAR(255) NOT NULL DEFAULT '', physical_address VARCHAR(120) NOT NULL DEFAULT '', telephone VARCHAR(75) NOT NULL DEFAULT '',
  created_by VARCHAR(15) NOT NULL DEFAULT '', date_created DATETIME NULL, current_status VARCHAR(10) NOT NULL DEFAULT 'ACTIVE');
CREATE TABLE data_bill_items (record_number INT AUTO_INCREMENT PRIMARY KEY, bill_no INT NOT NULL, line_number INT NOT NULL DEFAULT 0,
  quantity INT NOT NULL DEFAULT 0, fee_code VARCHAR(45) NOT NULL DEFAULT '', charges DECIMAL(14,2) NOT NULL DEFAULT 0,
  comments VARCHAR(45) NOT NULL DEFAULT '', apply_gst CHAR(1) NOT NULL DEFAULT 'N', gst_taxes DECIMAL(14,2) NOT NULL DEFAULT 0, KEY (bill_no));
CREATE TABLE data_bill_entries (entry_no INT PRIMARY KEY, bill_no INT NOT NULL);
CREATE TABLE temp_bill_entries (created_by VARCHAR(25) NOT NULL, entry_no INT NOT NULL, PRIMARY KEY (created_by, entry_no));

CREATE TABLE data_consignment_notes (entry_no INT PRIMARY KEY, motor_carrier VARCHAR(75) NOT NULL DEFAULT '', departure_date DATETIME NULL,
  carrier_address VARCHAR(120) NOT NULL DEFAULT '', driver_name VARCHAR(75) NOT NULL DEFAULT '', plate_number VARCHAR(25) NOT NULL DEFAULT '',
  package_code VARCHAR(10) NOT NULL DEFAULT '', conveyance_agent VARCHAR(75) NOT NULL DEFAULT '', goods_description TEXT,
  ref_number VARCHAR(25) NOT NULL DEFAULT '', voyage_number VARCHAR(25) NOT NULL DEFAULT '', carrier_country VARCHAR(10) NOT NULL DEFAULT '',
  vessel_nationality VARCHAR(10) NOT NULL DEFAULT '', destination_code VARCHAR(10) NOT NULL DEFAULT '', freight_mode VARCHAR(25) NOT NULL DEFAULT '',
  driver_signature CHAR(1) NOT NULL DEFAULT 'N', agent_signature CHAR(1) NOT NULL DEFAULT 'N', carrier_signature CHAR(1) NOT NULL DEFAULT 'N',
  performed_by VARCHAR(25) NOT NULL DEFAULT '', carrier_agent VARCHAR(75) NOT NULL DEFAULT '', date_modified DATETIME NULL);

CREATE TABLE data_transfers (record_number INT PRIMARY KEY, server_name VARCHAR(100) NOT NULL DEFAULT '', database_name VARCHAR(64) NOT NULL DEFAULT '',
  user_name VARCHAR(64) NOT NULL DEFAULT '', date_modified DATETIME NULL);
CREATE TABLE data_transfer_queries (query_name VARCHAR(100) PRIMARY KEY, server_name VARCHAR(100) NOT NULL DEFAULT '',
  database_name VARCHAR(64) NOT NULL DEFAULT '', user_name VARCHAR(64) NOT NULL DEFAULT '', query_string TEXT, date_modified DATETIME NULL);

INSERT INTO cat_counters VALUES ('BATCH', 0), ('BONDING', 0), ('PURCHASE_ORDER', 0);
INSERT INTO cat_cost_calculation_modes VALUES ('CIF', 'IN PROPORTION TO CIF VALUE'), ('WEIGHT', 'IN PROPORTION TO GROSS WEIGHT');
INSERT INTO cat_cost_sheet_defaults VALUES (0, 1);
INSERT INTO cat_billing_defaults VALUES (12.5);
INSERT INTO cat_consignment_destinations VALUES ('BZ', 'BELIZE'), ('MX', 'MEXICO');
INSERT INTO cat_freight_instructions VALUES ('PREPAID', 'FREIGHT PREPAID'), ('COLLECT', 'FREIGHT COLLECT');
INSERT INTO cat_inventory (stock_no, department_code, item_name, other_name, package_code, tariff_no, cpc_code, regime_code, supplier_code,
  country_code, warehouse_code, date_introduced) VALUES ('STK001', 'GEN', 'PORTABLE COMPUTER', 'LAPTOP', 'CT', '8471.3000', '4000', 'IM4', 'SUP001', 'US', 'WH1', NOW());
