-- A small database of the older brokerage system that Port Over Data (BrokerageDBImport) reads: load it into a database of
-- its own (e.g. mysql -u root -e "CREATE DATABASE legacy_brokerage" && mysql -u root legacy_brokerage < tests/data/legacy_brokerage.sql).
CREATE TABLE control_codes (code VARCHAR(10) NOT NULL, codetype VARCHAR(15) NOT NULL, short_description VARCHAR(45) NOT NULL DEFAULT '',
  PRIMARY KEY (codetype, code));
CREATE TABLE officers (username VARCHAR(25) PRIMARY KEY, fname VARCHAR(45) NOT NULL DEFAULT '', lname VARCHAR(45) NOT NULL DEFAULT '',
  group_code VARCHAR(25) NOT NULL DEFAULT '', inactive CHAR(1) NOT NULL DEFAULT 'N');
CREATE TABLE importer_codes (code_type CHAR(1) NOT NULL, code_number VARCHAR(15) NOT NULL, name VARCHAR(75) NOT NULL DEFAULT '',
  street VARCHAR(45) NOT NULL DEFAULT '', city VARCHAR(45) NOT NULL DEFAULT '', district VARCHAR(45) NOT NULL DEFAULT '', pobox VARCHAR(25) NOT NULL DEFAULT '',
  phone VARCHAR(25) NOT NULL DEFAULT '', fax VARCHAR(25) NOT NULL DEFAULT '', email VARCHAR(75) NOT NULL DEFAULT '', contact VARCHAR(45) NOT NULL DEFAULT '',
  inactive CHAR(1) NOT NULL DEFAULT 'N', cpc_dutyfree VARCHAR(10) NOT NULL DEFAULT '', cpc_dutypaid VARCHAR(10) NOT NULL DEFAULT '',
  tin_number VARCHAR(25) NOT NULL DEFAULT '', default_account CHAR(1) NOT NULL DEFAULT 'N', PRIMARY KEY (code_type, code_number));
CREATE TABLE invent (stock_no VARCHAR(20) PRIMARY KEY, tariff_no VARCHAR(15) NOT NULL DEFAULT '', dept VARCHAR(10) NOT NULL DEFAULT '',
  item_name VARCHAR(75) NOT NULL DEFAULT '', packaged VARCHAR(10) NOT NULL DEFAULT '', stock_qty DECIMAL(12,3) NOT NULL DEFAULT 1,
  wgt_fac DECIMAL(12,3) NOT NULL DEFAULT 0, wgt_gr DECIMAL(12,3) NOT NULL DEFAULT 0, eccode VARCHAR(10) NOT NULL DEFAULT '', cpc VARCHAR(10) NOT NULL DEFAULT '',
  wholesale DECIMAL(12,2) NOT NULL DEFAULT 0, warehouse_code VARCHAR(15) NOT NULL DEFAULT '', baha CHAR(1) NOT NULL DEFAULT 'N',
  control_retail DECIMAL(12,2) NOT NULL DEFAULT 0, control_wholesale DECIMAL(12,2) NOT NULL DEFAULT 0, supplier VARCHAR(15) NOT NULL DEFAULT '',
  order_no VARCHAR(25) NOT NULL DEFAULT '', catalog_code VARCHAR(10) NOT NULL DEFAULT '', retail DECIMAL(12,2) NOT NULL DEFAULT 0);
CREATE TABLE datafile (entry_no INT PRIMARY KEY, cur_code VARCHAR(10) NOT NULL DEFAULT '', exch_rate DECIMAL(12,6) NOT NULL DEFAULT 1,
  doc VARCHAR(25) NOT NULL DEFAULT '', originate VARCHAR(10) NOT NULL DEFAULT '', awb VARCHAR(25) NOT NULL DEFAULT '', cont_no VARCHAR(45) NOT NULL DEFAULT '',
  vessel VARCHAR(45) NOT NULL DEFAULT '', lic_b VARCHAR(25) NOT NULL DEFAULT '', manifest_reference VARCHAR(25) NOT NULL DEFAULT '',
  entry_status VARCHAR(15) NOT NULL DEFAULT 'OPEN', date_in DATETIME NULL, date_submitted DATETIME NULL);
CREATE TABLE entries (entry_no INT PRIMARY KEY, multicode VARCHAR(10) NOT NULL DEFAULT '', cust_id VARCHAR(15) NOT NULL DEFAULT '',
  approval_date DATETIME NULL, payment_date DATETIME NULL, delivery_date DATETIME NULL, sup_code VARCHAR(15) NOT NULL DEFAULT '',
  supplier VARCHAR(75) NOT NULL DEFAULT '', sup_add VARCHAR(75) NOT NULL DEFAULT '', sup_city VARCHAR(45) NOT NULL DEFAULT '',
  consign VARCHAR(75) NOT NULL DEFAULT '', con_add VARCHAR(75) NOT NULL DEFAULT '', con_city VARCHAR(45) NOT NULL DEFAULT '',
  payment VARCHAR(10) NOT NULL DEFAULT '', regime VARCHAR(10) NOT NULL DEFAULT '', nopage INT NOT NULL DEFAULT 1, noitem INT NOT NULL DEFAULT 0,
  top_message VARCHAR(100) NOT NULL DEFAULT '', additional DECIMAL(12,2) NOT NULL DEFAULT 0, nopkg INT NOT NULL DEFAULT 0,
  office_code VARCHAR(10) NOT NULL DEFAULT '', fgt DECIMAL(12,2) NOT NULL DEFAULT 0, insur DECIMAL(12,2) NOT NULL DEFAULT 0, oth DECIMAL(12,2) NOT NULL DEFAULT 0,
  oth2 DECIMAL(12,2) NOT NULL DEFAULT 0, inland_freight DECIMAL(12,2) NOT NULL DEFAULT 0, inland_gst DECIMAL(12,2) NOT NULL DEFAULT 0,
  ratio DECIMAL(20,10) NOT NULL DEFAULT 0);
CREATE TABLE log_ent (entry_no INT PRIMARY KEY, date_created DATETIME NULL);
CREATE TABLE ce (entry_no INT NOT NULL, line_no INT NOT NULL, multiple VARCHAR(5) NOT NULL DEFAULT '1', item_description VARCHAR(400) NOT NULL DEFAULT '',
  preceeding VARCHAR(25) NOT NULL DEFAULT '', source_entry INT NOT NULL DEFAULT 0, exemption_id VARCHAR(10) NOT NULL DEFAULT '',
  stock_no VARCHAR(20) NOT NULL DEFAULT '', hsnum VARCHAR(15) NOT NULL DEFAULT '', placeorder VARCHAR(15) NOT NULL DEFAULT '',
  wgt_gr DECIMAL(12,3) NOT NULL DEFAULT 0, wgt_net DECIMAL(12,3) NOT NULL DEFAULT 0, numcartons DECIMAL(12,3) NOT NULL DEFAULT 0,
  cartondesc VARCHAR(10) NOT NULL DEFAULT '', valuefob DECIMAL(12,2) NOT NULL DEFAULT 0, add_chg DECIMAL(12,2) NOT NULL DEFAULT 0,
  discount DECIMAL(12,2) NOT NULL DEFAULT 0, currency_type VARCHAR(10) NOT NULL DEFAULT '', currency_rate DECIMAL(12,6) NOT NULL DEFAULT 1,
  ce_regime VARCHAR(10) NOT NULL DEFAULT '', cpc VARCHAR(10) NOT NULL DEFAULT '', supp_weight DECIMAL(12,3) NOT NULL DEFAULT 0,
  supp_description VARCHAR(15) NOT NULL DEFAULT '', supp_weight_unit VARCHAR(10) NOT NULL DEFAULT '', supp_quantity DECIMAL(12,3) NOT NULL DEFAULT 0,
  inv_group INT NOT NULL DEFAULT 1, country VARCHAR(10) NOT NULL DEFAULT '', inv_num VARCHAR(15) NOT NULL DEFAULT '', invoice_page INT NOT NULL DEFAULT 1,
  invoice_date DATETIME NULL, order_no VARCHAR(15) NOT NULL DEFAULT '', license_no VARCHAR(25) NOT NULL DEFAULT '', nation_status VARCHAR(5) NOT NULL DEFAULT '',
  calculation_mode CHAR(1) NOT NULL DEFAULT 'P', id_rate DECIMAL(8,2) NOT NULL DEFAULT 0, st_rate DECIMAL(8,2) NOT NULL DEFAULT 0,
  et_rate DECIMAL(8,2) NOT NULL DEFAULT 0, rrd_rate DECIMAL(8,2) NOT NULL DEFAULT 0, rrd_mode CHAR(1) NOT NULL DEFAULT 'P',
  rrd_units DECIMAL(12,4) NOT NULL DEFAULT 0, pct_exempt DECIMAL(8,2) NOT NULL DEFAULT 0, duty DECIMAL(12,2) NOT NULL DEFAULT 0,
  duty_st DECIMAL(12,2) NOT NULL DEFAULT 0, duty_et DECIMAL(12,2) NOT NULL DEFAULT 0, duty_rr DECIMAL(12,2) NOT NULL DEFAULT 0,
  valuecif DECIMAL(12,2) NOT NULL DEFAULT 0, freight DECIMAL(12,2) NOT NULL DEFAULT 0, wse CHAR(1) NOT NULL DEFAULT 'N',
  bz_cost DECIMAL(12,4) NOT NULL DEFAULT 0, land_cost DECIMAL(12,2) NOT NULL DEFAULT 0, PRIMARY KEY (entry_no, line_no));
CREATE TABLE vehicles (entry_no INT NOT NULL, line_no INT NOT NULL, vin VARCHAR(25) NOT NULL DEFAULT '', veh_year VARCHAR(4) NOT NULL DEFAULT '',
  make VARCHAR(45) NOT NULL DEFAULT '', color VARCHAR(45) NOT NULL DEFAULT '', mileage VARCHAR(10) NOT NULL DEFAULT '', gvw DECIMAL(12,2) NOT NULL DEFAULT 0,
  eng_cap VARCHAR(25) NOT NULL DEFAULT '', veh_class VARCHAR(25) NOT NULL DEFAULT '', pass_cap INT NOT NULL DEFAULT 0, licence VARCHAR(15) NOT NULL DEFAULT '',
  bill_sale VARCHAR(25) NOT NULL DEFAULT '', vtyp VARCHAR(15) NOT NULL DEFAULT '', eng_size VARCHAR(15) NOT NULL DEFAULT '', PRIMARY KEY (entry_no, line_no));
CREATE TABLE master_warehouse (entry_no INT NOT NULL, line_no INT NOT NULL, cust_id VARCHAR(15) NOT NULL DEFAULT '', stock_no VARCHAR(20) NULL,
  hsnum VARCHAR(15) NULL, placeorder VARCHAR(15) NULL, item_description VARCHAR(400) NULL, numcartons DECIMAL(12,3) NULL, wgt_gr DECIMAL(12,3) NULL,
  wgt_net DECIMAL(12,3) NULL, cartondesc VARCHAR(10) NULL, valuefob DECIMAL(12,2) NULL, add_chg DECIMAL(12,2) NULL, country VARCHAR(10) NULL,
  cpc VARCHAR(10) NULL, supp_weight DECIMAL(12,3) NULL, supp_description VARCHAR(15) NULL, multiple VARCHAR(5) NULL, inv_group INT NULL,
  inv_num VARCHAR(15) NULL, invoice_page INT NULL, license_no VARCHAR(25) NULL, id_rate DECIMAL(8,2) NULL, st_rate DECIMAL(8,2) NULL,
  et_rate DECIMAL(8,2) NULL, supp_weight_unit VARCHAR(10) NULL, duty DECIMAL(12,2) NULL, duty_st DECIMAL(12,2) NULL, duty_et DECIMAL(12,2) NULL,
  duty_rr DECIMAL(12,2) NULL, valuecif DECIMAL(12,2) NULL, freight DECIMAL(12,2) NULL, supp_quantity DECIMAL(12,3) NULL, vin VARCHAR(25) NULL,
  veh_year VARCHAR(4) NULL, make VARCHAR(45) NULL, color VARCHAR(45) NULL, mileage VARCHAR(10) NULL, gvw DECIMAL(12,2) NULL, eng_cap VARCHAR(25) NULL,
  veh_class VARCHAR(25) NULL, pass_cap INT NULL, license VARCHAR(15) NULL, bill_sale VARCHAR(25) NULL, price DECIMAL(12,2) NULL, vtyp VARCHAR(15) NULL,
  alternate_group INT NULL, approval_date DATETIME NULL, remaining DECIMAL(12,3) NULL, warehouse_code VARCHAR(15) NULL, PRIMARY KEY (entry_no, line_no));

INSERT INTO control_codes VALUES ('V010', 'VESSEL', 'SEA TRADER'), ('V011', 'VESSEL', 'OCEAN STAR'), ('USD', 'CURRENCY', 'US DOLLAR');
INSERT INTO officers VALUES ('JSMITH', 'JOHN', 'SMITH', 'ADMINISTRATOR', 'N'), ('MBROWN', 'MARY', 'BROWN', 'ADMINISTRATOR', 'N');
INSERT INTO importer_codes (code_type, code_number, name, street, city, phone, email, cpc_dutyfree, cpc_dutypaid) VALUES
  ('I', 'L-IMP1', 'LEGACY IMPORTER LTD', '5 KING STREET', 'BELIZE CITY', '501-222-1111', 'imp@example.com', '4000', '4000'),
  ('S', 'L-SUP1', 'LEGACY SUPPLIER INC', '9 HARBOUR ROAD', 'MIAMI', '305-555-0101', 'sup@example.com', '', '');
INSERT INTO invent (stock_no, tariff_no, dept, item_name, packaged, stock_qty, wgt_fac, wgt_gr, cpc, wholesale, warehouse_code, supplier, order_no, catalog_code, retail)
  VALUES ('L-100', '8471.3000', 'GEN', 'NOTEBOOK COMPUTER', 'CT', 1, 2.1, 2.5, '4000', 900, 'WH1', 'L-SUP1', 'NB-1', 'GEN', 1100),
         ('L-200', '0101.2100', 'GEN', 'BREEDING HORSE', 'PK', 1, 450, 500, '4000', 5000, 'WH1', 'L-SUP1', 'HR-1', 'GEN', 6000);
INSERT INTO datafile VALUES (1001, 'USD', 2, 'BL', 'US', '', 'CONT-1', 'SEA TRADER', '', 'ROT-0001', 'CLOSED', '2024-03-01', '2024-03-02'),
  (1002, 'USD', 2, 'BL', 'US', '', 'CONT-2', 'OCEAN STAR', '', 'ROT-0002', 'CANCELLED', '2024-03-05', '2024-03-06');
INSERT INTO entries (entry_no, multicode, cust_id, approval_date, payment_date, delivery_date, sup_code, supplier, sup_add, sup_city, consign, con_add, con_city,
  payment, regime, nopage, noitem, nopkg, office_code, fgt, insur, ratio)
  VALUES (1001, '1', 'L-IMP1', '2024-03-04', '2024-03-04', '2024-03-06', 'L-SUP1', 'LEGACY SUPPLIER INC', '9 HARBOUR ROAD', 'MIAMI', 'LEGACY IMPORTER LTD',
    '5 KING STREET', 'BELIZE CITY', 'CASH', 'IM4', 1, 2, 3, 'OF1', 150, 20, 1.085),
  (1002, '1', 'L-IMP1', '2024-03-07', '2024-03-07', '2024-03-08', 'L-SUP1', 'LEGACY SUPPLIER INC', '9 HARBOUR ROAD', 'MIAMI', 'LEGACY IMPORTER LTD',
    '5 KING STREET', 'BELIZE CITY', 'CASH', 'IM4', 1, 1, 1, 'OF1', 0, 0, 1);
INSERT INTO log_ent VALUES (1001, '2024-03-01 09:30:00'), (1002, '2024-03-05 10:00:00');
INSERT INTO ce (entry_no, line_no, item_description, stock_no, hsnum, placeorder, wgt_gr, wgt_net, numcartons, cartondesc, valuefob, currency_type, currency_rate,
  ce_regime, cpc, inv_group, country, inv_num, invoice_date, id_rate, st_rate, duty, duty_st, valuecif, freight)
  VALUES (1001, 1, 'NOTEBOOK COMPUTERS', 'L-100', '8471.3000', 'PO-1', 25, 21, 1, 'CT', 1800, 'USD', 2, 'IM4', '4000', 1, 'US', 'LINV-1', '2024-02-20',
    5, 12.5, 195.3, 512.7, 3906, 150),
         (1001, 2, 'PASSENGER CAR', '', '8703.2300', '', 1300, 1200, 1, 'PK', 9000, 'USD', 2, 'IM4', '4000', 1, 'US', 'LINV-1', '2024-02-20',
    45, 12.5, 8100, 3262.5, 18000, 0);
INSERT INTO vehicles VALUES (1001, 2, '1HGCM82633A004352', '2019', 'HONDA', 'SILVER', '42000', 1800, '2400', 'SEDAN', 5, 'C-1234', 'BOS-77', 'CAR', '2.4L');
INSERT INTO master_warehouse (entry_no, line_no, cust_id, stock_no, hsnum, item_description, numcartons, wgt_gr, wgt_net, cartondesc, valuefob, add_chg, country,
  cpc, multiple, inv_group, inv_num, invoice_page, id_rate, st_rate, et_rate, duty, duty_st, duty_et, duty_rr, valuecif, freight, supp_quantity,
  alternate_group, approval_date, remaining, warehouse_code)
  VALUES (1001, 1, 'L-IMP1', 'L-100', '8471.3000', 'NOTEBOOK COMPUTERS', 1, 25, 21, 'CT', 1800, 0, 'US', '7000', '1', 1, 'LINV-1', 1, 5, 12.5, 0,
    195.3, 512.7, 0, 0, 3906, 150, 0, 1, '2024-03-04', 10, 'WH2');
