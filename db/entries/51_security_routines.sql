-- Part 1: procedures of security and login. Parameters in the callers' order; every value arrives as text.
DELIMITER //

CREATE OR REPLACE PROCEDURE sp_get_useraccount(moperation VARCHAR(255), musername VARCHAR(255))
BEGIN
  IF moperation = 'USER_ACCOUNT' THEN
    SELECT login_name, fullname, group_code, password FROM security_officers WHERE login_name = musername AND closed <> 'Y';
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_security_attempts(moperation VARCHAR(255), musername VARCHAR(255), mstarting_date VARCHAR(255),
  mending_date VARCHAR(255), mip_address VARCHAR(255), mworkstation VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    INSERT INTO security_attempts (username, starting_date, ending_date, ip_address, workstation)
      VALUES (musername, NULLIF(mstarting_date, ''), NULLIF(mending_date, ''), mip_address, mworkstation);
  END IF;
END //

-- check_rights logs every use of a right through this one-parameter call.
CREATE OR REPLACE PROCEDURE sp_security_modules(mmodule_name VARCHAR(255))
BEGIN
  INSERT INTO security_audit_trail (module_name, performed_by) VALUES (IFNULL(mmodule_name, ''), USER());
END //

-- FormSignature: the declarant's signature image, read back by sp_cat_declarants 'LOCATE_SIGNATURE'.
CREATE OR REPLACE PROCEDURE sp_employee_signature(moperation VARCHAR(255), mlogin_name VARCHAR(255), mcreated_by VARCHAR(255), mimage LONGBLOB)
BEGIN
  IF moperation = 'ADDITION' THEN
    UPDATE cat_declarants SET signature = mimage, performed_by = IFNULL(mcreated_by, '') WHERE code = mlogin_name;
  END IF;
END //

-- DATABASE_NAME (login): T0 the company of this database, T1 the settings row, T2 the last entry number.
-- ENTRIES (FrmDefaultValues): T0..T33 the control lists, T24 the settings row, T25 its financial transaction.
CREATE OR REPLACE PROCEDURE sp_entry_controls(moperation VARCHAR(255), mcurrent_user VARCHAR(255), mentry_no VARCHAR(255))
BEGIN
  IF moperation = 'DATABASE_NAME' THEN
    SELECT company_code AS code, company_name AS company, company_name AS description FROM cat_companies WHERE database_name = mcurrent_user;
    SELECT * FROM cat_default_values ORDER BY record_number LIMIT 1;
    SELECT c.company_code AS code, c.company_name AS name, IFNULL(s.last_number, 0) AS last_number
      FROM cat_companies c LEFT JOIN data_entry_sequence s ON s.id = 1 WHERE c.database_name = mcurrent_user;
  ELSEIF moperation = 'ENTRIES' THEN
    SELECT code, description FROM cat_countries ORDER BY description;                                         -- T0
    SELECT code, name FROM cat_importers WHERE inactive <> 'Y' ORDER BY name;                                 -- T1
    SELECT code, name FROM cat_suppliers WHERE inactive <> 'Y' ORDER BY name;                                 -- T2
    SELECT code, description FROM cat_currencies ORDER BY code;                                               -- T3
    SELECT code, description FROM cat_regimes ORDER BY code;                                                  -- T4
    SELECT code, description FROM cat_categories ORDER BY code;                                               -- T5
    SELECT code, description FROM cat_delivery_terms ORDER BY code;                                           -- T6
    SELECT b.branchID, CONCAT_WS(' - ', k.description, b.branch_name) AS description
      FROM cat_bank_branches b LEFT JOIN cat_banks k ON k.code = b.bank_code ORDER BY b.branchID;             -- T7
    SELECT code, description FROM cat_payment_terms ORDER BY code;                                            -- T8
    SELECT code, description FROM cat_goods_locations ORDER BY code;                                          -- T9
    SELECT code, description FROM cat_offices ORDER BY code;                                                  -- T10
    SELECT code, description FROM cat_declarants WHERE inactive <> 'Y' ORDER BY code;                         -- T11
    SELECT code, description FROM cat_packages ORDER BY code;                                                 -- T12
    SELECT vessel_code, vessel_name FROM cat_vessels ORDER BY vessel_name;                                    -- T13
    SELECT regime, code, description FROM cat_cpcs ORDER BY regime, code;                                     -- T14
    SELECT code, description FROM cat_customs_procedures ORDER BY code;                                       -- T15
    SELECT code, description FROM cat_regions ORDER BY code;                                                  -- T16
    SELECT code, description FROM cat_agreements ORDER BY code;                                               -- T17
    SELECT code, description FROM cat_documents ORDER BY code;                                                -- T18
    SELECT code, description FROM cat_vehicle_types ORDER BY code;                                            -- T19
    SELECT code, description FROM cat_warehouses ORDER BY code;                                               -- T20
    SELECT transport_code AS code, description FROM cat_transport_modes ORDER BY transport_code;              -- T21
    SELECT code, description FROM cat_reporting_units ORDER BY code;                                          -- T22
    SELECT code, name, description FROM cat_certificates ORDER BY code;                                       -- T23
    SELECT * FROM cat_default_values ORDER BY record_number LIMIT 1;                                          -- T24
    SELECT f.financial_id, f.financial_description, f.subtransaction FROM cat_financial_transactions f
      JOIN (SELECT financial_id FROM cat_default_values ORDER BY record_number LIMIT 1) d ON d.financial_id = f.financial_id; -- T25
    SELECT code, description FROM cat_departments ORDER BY code;                                              -- T26
    SELECT code, description FROM cat_packages ORDER BY code;                                                 -- T27
    SELECT code, description FROM cat_categories ORDER BY code;                                               -- T28
    SELECT type_code, description FROM cat_bol_types ORDER BY type_code;                                     -- T29
    SELECT nature_code, description FROM cat_bol_natures ORDER BY nature_code;                                -- T30
    SELECT freight_code, description FROM cat_bol_freights ORDER BY freight_code;                             -- T31
    SELECT fee_code, description FROM cat_fees_additional ORDER BY fee_code;                                  -- T32
    SELECT fee_code, description FROM cat_fees_admin ORDER BY fee_code;                                       -- T33
  END IF;
END //

DELIMITER ;
