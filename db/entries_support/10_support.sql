-- entries_support (rotationConnectionString): the base tariff the Excel import writes and "Load from Remote Tariff" reads,
-- and the customs vessel rotation list (Get Rotation). Tables, seed rows and procedures.
CREATE TABLE cat_tariff_book (tariff_no VARCHAR(15) PRIMARY KEY, item VARCHAR(45) NOT NULL DEFAULT '', description VARCHAR(400) NOT NULL DEFAULT '',
  rpt_unit VARCHAR(10) NOT NULL DEFAULT 'NONE', discontinued VARCHAR(10) NOT NULL DEFAULT 'N', price_controlled VARCHAR(10) NOT NULL DEFAULT 'N',
  license_required VARCHAR(10) NOT NULL DEFAULT 'N', supplementary1 VARCHAR(10) NOT NULL DEFAULT 'NONE', supplementary2 VARCHAR(10) NOT NULL DEFAULT 'NONE',
  vin_required VARCHAR(10) NOT NULL DEFAULT 'N', calculation_mode VARCHAR(10) NOT NULL DEFAULT 'P', date_modified DATETIME NULL);
CREATE TABLE cat_rates (tariff_no VARCHAR(15) NOT NULL, agreement_code VARCHAR(25) NOT NULL, id_rate DECIMAL(8,2) NOT NULL DEFAULT 0,
  et_rate DECIMAL(8,2) NOT NULL DEFAULT 0, rrdrate_id INT NOT NULL DEFAULT 0, gst_rate DECIMAL(8,2) NOT NULL DEFAULT 0,
  tax_status VARCHAR(10) NOT NULL DEFAULT 'ACTIVE', social_fee VARCHAR(10) NOT NULL DEFAULT '', admin_fee VARCHAR(10) NOT NULL DEFAULT '',
  excise_rate INT NOT NULL DEFAULT 0, performed_by VARCHAR(25) NOT NULL DEFAULT '', date_modified DATETIME NULL, PRIMARY KEY (tariff_no, agreement_code));
CREATE TABLE rotation_agents (agent_code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE rotation_locations (location_code VARCHAR(10) PRIMARY KEY, description VARCHAR(75) NOT NULL DEFAULT '');
CREATE TABLE vessel_rotations (record_number INT AUTO_INCREMENT PRIMARY KEY, rotation_number VARCHAR(20) NOT NULL, vessel_name VARCHAR(75) NOT NULL DEFAULT '',
  agent_code VARCHAR(10) NOT NULL DEFAULT '', location_code VARCHAR(10) NOT NULL DEFAULT '', arrival_date DATETIME NULL);

INSERT INTO cat_tariff_book (tariff_no, item, description, rpt_unit, date_modified) VALUES
  ('0101.2100', 'HORSES', 'PURE-BRED BREEDING HORSES', 'U', NOW()), ('8471.3000', 'COMPUTERS', 'PORTABLE COMPUTERS', 'U', NOW()),
  ('8703.2300', 'CARS', 'MOTOR CARS 1500-3000 CC', 'U', NOW());
INSERT INTO cat_rates (tariff_no, agreement_code, id_rate, gst_rate, social_fee, admin_fee, date_modified) VALUES
  ('0101.2100', 'MFN', 0, 12.5, 'SF', 'AF', NOW()), ('8471.3000', 'MFN', 5, 12.5, 'SF', 'AF', NOW()), ('8703.2300', 'MFN', 45, 12.5, 'SF', 'AF', NOW());
INSERT INTO rotation_agents VALUES ('AG1', 'FIRST SHIPPING AGENCY'), ('AG2', 'SECOND SHIPPING AGENCY');
INSERT INTO rotation_locations VALUES ('PORT', 'PORT'), ('AIR', 'AIRPORT');
INSERT INTO vessel_rotations (rotation_number, vessel_name, agent_code, location_code, arrival_date) VALUES
  ('ROT-0001', 'SEA TRADER', 'AG1', 'PORT', CURDATE()), ('ROT-0002', 'OCEAN STAR', 'AG2', 'PORT', CURDATE() + INTERVAL 3 DAY);

DELIMITER //
CREATE OR REPLACE PROCEDURE sp_vessel_rotation(moperation VARCHAR(255))
BEGIN
  SELECT agent_code, description FROM rotation_agents ORDER BY agent_code;
  SELECT location_code, description FROM rotation_locations ORDER BY location_code;
  SELECT record_number, rotation_number, vessel_name, agent_code, location_code, arrival_date FROM vessel_rotations ORDER BY arrival_date DESC, record_number;
END //

CREATE OR REPLACE PROCEDURE sp_get_updated_tariff_items(mdate_modified VARCHAR(255))
BEGIN
  DECLARE d DATETIME DEFAULT IFNULL(STR_TO_DATE(mdate_modified, '%Y-%m-%d %H:%i:%s'), '2000-01-01');
  SELECT tariff_no, item, description, rpt_unit, discontinued, price_controlled, license_required, supplementary1, supplementary2, vin_required,
    calculation_mode, date_modified FROM cat_tariff_book WHERE date_modified >= d ORDER BY tariff_no;
  SELECT tariff_no, agreement_code, id_rate, et_rate, rrdrate_id, gst_rate, tax_status, social_fee, admin_fee, excise_rate, date_modified
    FROM cat_rates WHERE date_modified >= d ORDER BY tariff_no, agreement_code;
END //

-- Same parameters as the local procedures (utilities.sp_import_cat_tariff_book / sp_import_cat_rates send them).
CREATE OR REPLACE PROCEDURE sp_cat_tariff_book(moperation VARCHAR(255), mtariff_no VARCHAR(255), mitem TEXT, mdescription TEXT,
  mrpt_unit VARCHAR(255), mdiscontinued VARCHAR(255), mprice_controlled VARCHAR(255), mlicense_required VARCHAR(255),
  msupplementary1 VARCHAR(255), msupplementary2 VARCHAR(255), mvin_required VARCHAR(255), mstock_number VARCHAR(255), midmode VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    IF IFNULL(TRIM(mtariff_no), '') = '' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Tariff number must not be blank.'; END IF;
    INSERT INTO cat_tariff_book VALUES (TRIM(mtariff_no), LEFT(IFNULL(mitem, ''), 45), IFNULL(mdescription, ''), LEFT(IFNULL(NULLIF(mrpt_unit, ''), 'NONE'), 10),
      LEFT(IFNULL(NULLIF(mdiscontinued, ''), 'N'), 10), LEFT(IFNULL(NULLIF(mprice_controlled, ''), 'N'), 10), LEFT(IFNULL(NULLIF(mlicense_required, ''), 'N'), 10),
      LEFT(IFNULL(NULLIF(msupplementary1, ''), 'NONE'), 10), LEFT(IFNULL(NULLIF(msupplementary2, ''), 'NONE'), 10),
      LEFT(IFNULL(NULLIF(mvin_required, ''), 'N'), 10), LEFT(IFNULL(NULLIF(midmode, ''), 'P'), 10), NOW());
  ELSEIF moperation = 'MODIFY' THEN
    UPDATE cat_tariff_book SET item = LEFT(IFNULL(mitem, ''), 45), description = IFNULL(mdescription, ''), rpt_unit = LEFT(IFNULL(NULLIF(mrpt_unit, ''), 'NONE'), 10),
      discontinued = LEFT(IFNULL(NULLIF(mdiscontinued, ''), 'N'), 10), price_controlled = LEFT(IFNULL(NULLIF(mprice_controlled, ''), 'N'), 10),
      license_required = LEFT(IFNULL(NULLIF(mlicense_required, ''), 'N'), 10), supplementary1 = LEFT(IFNULL(NULLIF(msupplementary1, ''), 'NONE'), 10),
      supplementary2 = LEFT(IFNULL(NULLIF(msupplementary2, ''), 'NONE'), 10), vin_required = LEFT(IFNULL(NULLIF(mvin_required, ''), 'N'), 10),
      calculation_mode = LEFT(IFNULL(NULLIF(midmode, ''), calculation_mode), 10), date_modified = NOW()
    WHERE tariff_no = mtariff_no;
  END IF;
  SELECT * FROM cat_tariff_book WHERE tariff_no = mtariff_no;
END //

CREATE OR REPLACE PROCEDURE sp_cat_rates(moperation VARCHAR(255), mtariff VARCHAR(255), magreement_code VARCHAR(255), mid_rate VARCHAR(255),
  met_rate VARCHAR(255), mrrdrate_id VARCHAR(255), mgst_rate VARCHAR(255), mtax_status VARCHAR(255), msocial_fee VARCHAR(255),
  madmin_fee VARCHAR(255), mexcise_rate VARCHAR(255), mperformed_by VARCHAR(255))
BEGIN
  -- the import sends MODIFY for every rate row: a row not there yet is added
  IF moperation IN ('ADDITION', 'MODIFY') THEN
    INSERT INTO cat_rates VALUES (TRIM(mtariff), TRIM(magreement_code), CAST(IFNULL(NULLIF(mid_rate, ''), '0') AS DECIMAL(8,2)),
      CAST(IFNULL(NULLIF(met_rate, ''), '0') AS DECIMAL(8,2)), CAST(IFNULL(NULLIF(mrrdrate_id, ''), '0') AS INT),
      CAST(IFNULL(NULLIF(mgst_rate, ''), '0') AS DECIMAL(8,2)), IFNULL(NULLIF(mtax_status, ''), 'ACTIVE'), LEFT(IFNULL(msocial_fee, ''), 10),
      LEFT(IFNULL(madmin_fee, ''), 10), CAST(IFNULL(NULLIF(mexcise_rate, ''), '0') AS INT), IFNULL(mperformed_by, ''), NOW())
    ON DUPLICATE KEY UPDATE id_rate = VALUES(id_rate), et_rate = VALUES(et_rate), rrdrate_id = VALUES(rrdrate_id), gst_rate = VALUES(gst_rate),
      tax_status = VALUES(tax_status), social_fee = VALUES(social_fee), admin_fee = VALUES(admin_fee), excise_rate = VALUES(excise_rate),
      performed_by = VALUES(performed_by), date_modified = NOW();
  END IF;
  SELECT * FROM cat_rates WHERE tariff_no = mtariff AND (IFNULL(magreement_code, '') = '' OR agreement_code = magreement_code);
END //
DELIMITER ;
