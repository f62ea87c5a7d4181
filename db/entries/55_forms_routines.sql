-- Forms: procedures of frmControlsGeneric, frmlocodes, FormRegimeSearch, FormVehicleGrid and FormVerifyPartEntry.
DELIMITER //

-- frmControlsGeneric: mcontrol_mode is the menu caption; it picks one (code, description) table. Values are bound, never spliced.
CREATE OR REPLACE PROCEDURE sp_controls_generic(moperation VARCHAR(255), mcontrol_mode VARCHAR(255), mcode VARCHAR(255), mdescription TEXT,
  mexchange_rate VARCHAR(255))
BEGIN
  DECLARE mtable VARCHAR(64) DEFAULT CASE UPPER(TRIM(mcontrol_mode))
    WHEN 'COUNTRY CODES' THEN 'cat_countries' WHEN 'PACKAGE CODES' THEN 'cat_packages' WHEN 'VEHICLE TYPE DEFINITION' THEN 'cat_vehicle_types'
    WHEN 'DEPARTMENTS' THEN 'cat_departments' WHEN 'BANKS DEFINITION' THEN 'cat_banks' WHEN 'CURRENCY DEFINITION' THEN 'cat_currencies'
    WHEN 'TERMS OF PAYMENT' THEN 'cat_payment_terms' WHEN 'DELIVERY CODES' THEN 'cat_delivery_terms' WHEN 'WAREHOUSES' THEN 'cat_warehouses'
    WHEN 'CATEGORIES' THEN 'cat_categories' WHEN 'DOCUMENTS' THEN 'cat_documents' WHEN 'GOODSLOCATION' THEN 'cat_goods_locations'
    WHEN 'ATTACHMENTS' THEN 'cat_attachment_types' WHEN 'REGIONS' THEN 'cat_regions' END;
  DECLARE mcolumns VARCHAR(64) DEFAULT IF(mtable = 'cat_currencies', 'code, description, exchange_rate', 'code, description');
  DECLARE mkey VARCHAR(255) DEFAULT TRIM(IFNULL(mcode, ''));
  DECLARE mtext TEXT DEFAULT TRIM(IFNULL(mdescription, ''));
  DECLARE mrate DECIMAL(18,6) DEFAULT IF(mcontrol_mode = 'CURRENCY DEFINITION', fn_controls_num(mexchange_rate), 0);
  IF mtable IS NULL THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Unknown control table.'; END IF;
  IF moperation IN ('ADDITION', 'MODIFY', 'DELETE') THEN CALL sp_controls_require(mkey, 'Code'); END IF;
  CASE moperation
    WHEN 'ADDITION' THEN EXECUTE IMMEDIATE CONCAT('INSERT INTO ', mtable, ' (code, description) VALUES (?, ?)') USING mkey, mtext;
    WHEN 'MODIFY' THEN EXECUTE IMMEDIATE CONCAT('UPDATE ', mtable, ' SET description = ? WHERE code = ?') USING mtext, mkey;
    WHEN 'DELETE' THEN EXECUTE IMMEDIATE CONCAT('DELETE FROM ', mtable, ' WHERE code = ?') USING mkey;
    ELSE BEGIN END;
  END CASE;
  IF mtable = 'cat_currencies' AND moperation IN ('ADDITION', 'MODIFY') THEN
    UPDATE cat_currencies SET exchange_rate = mrate WHERE code = mkey;
  END IF;
  EXECUTE IMMEDIATE CONCAT('SELECT ', mcolumns, ' FROM ', mtable, ' ORDER BY code');
END //

-- frmlocodes: SELECTION lists the ports, SEARCH those whose code, name or country is like msearch_string.
CREATE OR REPLACE PROCEDURE sp_cat_locodes(moperation VARCHAR(255), msearch_string VARCHAR(255))
  SELECT code, description, country FROM cat_locodes
  WHERE moperation <> 'SEARCH' OR code LIKE msearch_string OR description LIKE msearch_string OR country LIKE msearch_string
  ORDER BY code //

-- FormRegimeSearch (TRANSACTION): the financial transaction types.
CREATE OR REPLACE PROCEDURE sp_cat_financial_transactions(moperation VARCHAR(255))
  SELECT financial_id, financial_description, subtransaction FROM cat_financial_transactions ORDER BY financial_id //

-- FormVehicleGrid: the vehicle details of an entry's item lines (SELECTION), one line's details written back (MODIFY).
CREATE OR REPLACE PROCEDURE sp_vehicle_grid(moperation VARCHAR(255), mentry_no VARCHAR(255), mrecord_number VARCHAR(255), mvin_number VARCHAR(255),
  mvehicle_year VARCHAR(255), mvehicle_make VARCHAR(255), mvehicle_color VARCHAR(255), mvehicle_mileage VARCHAR(255), mvehicle_gvw VARCHAR(255),
  mvehicle_enginecapacity VARCHAR(255), mvehicle_class VARCHAR(255), mvehicle_passengers VARCHAR(255), mvehicle_license VARCHAR(255),
  mbill_of_sale VARCHAR(255), mvehicle_price VARCHAR(255), mvehicle_type VARCHAR(255), mengine_size VARCHAR(255))
BEGIN
  IF moperation = 'MODIFY' THEN
    UPDATE data_entry_items SET vin_number = NULLIF(TRIM(mvin_number), ''), vehicle_year = IFNULL(mvehicle_year, ''),
      vehicle_make = IFNULL(mvehicle_make, ''), vehicle_color = IFNULL(mvehicle_color, ''), vehicle_mileage = IFNULL(mvehicle_mileage, ''),
      vehicle_gvw = fn_controls_num(mvehicle_gvw), vehicle_enginecapacity = IFNULL(mvehicle_enginecapacity, ''),
      vehicle_class = IFNULL(mvehicle_class, ''), vehicle_passengers = fn_controls_num(mvehicle_passengers),
      vehicle_license = IFNULL(mvehicle_license, ''), bill_of_sale = IFNULL(mbill_of_sale, ''), vehicle_price = fn_controls_num(mvehicle_price),
      vehicle_type = IFNULL(mvehicle_type, ''), engine_size = IFNULL(mengine_size, '')
    WHERE record_number = mrecord_number AND entry_no = mentry_no;
  END IF;
  SELECT record_number, line_number, tariff_no, description, vin_number, vehicle_year, vehicle_make, vehicle_color, vehicle_mileage, vehicle_gvw,
    vehicle_enginecapacity, vehicle_class, vehicle_passengers, vehicle_license, bill_of_sale, vehicle_price, vehicle_type, engine_size
  FROM data_entry_items WHERE entry_no = mentry_no ORDER BY line_number, record_number;
END //

-- FormVerifyPartEntry: a part entry's summary lines with the bond flag of their regime / CPC, then what the warehouse ledger holds for it.
CREATE OR REPLACE PROCEDURE sp_verify_part_entry(mentry_no VARCHAR(255), mentry_code VARCHAR(255))
BEGIN
  SELECT s.tariff_no, s.description, s.regime_code, s.cpc_code, s.quantity, s.packages,
    IF(IFNULL(r.bond, 'N') = 'Y' OR IFNULL(c.bond, 'N') = 'Y', 'Y', 'N') AS bond
  FROM data_entry_summary s LEFT JOIN cat_regimes r ON r.code = s.regime_code
    LEFT JOIN cat_cpcs c ON c.regime = s.regime_code AND c.code = s.cpc_code
  WHERE s.entry_no = mentry_no AND s.entry_code = mentry_code ORDER BY s.record_number;
  SELECT bonding_number, tariff_no, description, quantity, quantity_out, warehouse_code
  FROM data_warehouse_ledger WHERE entry_no = mentry_no AND entry_code = mentry_code ORDER BY bonding_number;
END //

DELIMITER ;
