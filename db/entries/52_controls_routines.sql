-- Part 2: views and procedures of the control tables, the tariff book and rates, importers and suppliers.
-- Parameters are declared in the order and number the program's callers send them (bound by order).
DELIMITER //

CREATE OR REPLACE FUNCTION fn_controls_num(v TEXT) RETURNS DECIMAL(18,6) DETERMINISTIC
  RETURN CAST(IFNULL(NULLIF(TRIM(v), ''), '0') AS DECIMAL(18,6)) //

CREATE OR REPLACE PROCEDURE sp_controls_require(v TEXT, what VARCHAR(64))
BEGIN
  DECLARE msg VARCHAR(128) DEFAULT CONCAT(what, ' must not be blank.');
  IF v IS NULL OR TRIM(v) = '' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = msg; END IF;
END //

CREATE OR REPLACE VIEW view_tax_rates AS
  SELECT r.tariff_no, r.agreement_code, r.id_rate, r.et_rate, r.gst_rate, r.rrdrate_id, r.tax_status, r.social_fee, r.admin_fee,
    r.excise_rate, r.excise_rate AS exciserate_id, IFNULL(e.ex_rate, 0) AS ex_rate, IFNULL(e.excise_divisor, 1) AS excise_divisor,
    IFNULL(e.excise_divisor, 1) AS ex_divisor, IFNULL(e.ex_symbol, '%') AS ex_symbol, IFNULL(e.ex_symbol, '%') AS excise_symbol,
    IFNULL(e.excise_base, 'CIF') AS excise_base, IFNULL(d.rrd_rate, 0) AS rrd_rate, IFNULL(d.rrd_mode, 'P') AS rrd_mode,
    IFNULL(d.rrd_base, 'P') AS rrd_base, IFNULL(d.rrd_units, 0) AS rrd_units, IFNULL(d.rrd_base_mode, 'P') AS rrd_base_mode,
    IF(d.rrd_rate_applicable = 'Y', d.rrd_rate, 0) AS rrd_rate_applicable, IFNULL(d.rate_type, '') AS rate_type,
    t.item, t.description, t.rpt_unit, t.supplementary1, t.supplementary2, t.vin_required, t.discontinued, t.price_controlled,
    t.license_required, t.calculation_mode, t.calculation_mode AS mode
  FROM cat_rates r JOIN cat_tariff_book t ON t.tariff_no = r.tariff_no
    LEFT JOIN cat_excise_rates e ON e.exciserate_id = r.excise_rate LEFT JOIN cat_rrd_rates d ON d.rrdrate_id = r.rrdrate_id //

CREATE OR REPLACE VIEW view_tariff_lines AS
  SELECT t.tariff_no, t.item, t.description, t.rpt_unit, t.price_controlled, t.license_required, t.discontinued, t.vin_required,
    t.supplementary1, t.supplementary2, t.calculation_mode, t.calculation_mode AS mode, LEFT(t.tariff_no, 2) AS chapter,
    IFNULL(m.id_rate, 0) AS mfn_rate, IFNULL(m.gst_rate, 0) AS mfn_gst, IFNULL(c.id_rate, 0) AS car_rate, t.rrd_type,
    IFNULL(e.description, '') AS ex_type
  FROM cat_tariff_book t LEFT JOIN cat_rates m ON m.tariff_no = t.tariff_no AND m.agreement_code = 'MFN'
    LEFT JOIN cat_rates c ON c.tariff_no = t.tariff_no AND c.agreement_code = 'CAR'
    LEFT JOIN cat_excise_rates e ON e.exciserate_id = m.excise_rate //

-- vw_ratio_view reads part 3's data_entry_items; it is made once that table is loaded.
BEGIN NOT ATOMIC
  IF EXISTS (SELECT 1 FROM information_schema.tables WHERE table_schema = DATABASE() AND table_name = 'data_entry_items') THEN
    EXECUTE IMMEDIATE 'CREATE OR REPLACE VIEW vw_ratio_view AS
      SELECT entry_no, invoice_number, SUM(invoice_amount) AS invoice_amount, SUM(gross_weight) AS gross_weight,
        SUM(net_weight) AS net_weight, SUM(additional_charge) AS additional_charge, SUM(discount) AS discount, SUM(freight) AS freight,
        ''Y'' AS selected
      FROM data_entry_items GROUP BY entry_no, invoice_number';
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_cat_regimes(moperation VARCHAR(255), mcode VARCHAR(255), mdescription TEXT, mdefault_cpc_code VARCHAR(255),
  mzero_out VARCHAR(255), madmin_fee VARCHAR(255), mdue_date VARCHAR(255), mbond VARCHAR(255), mperformed_by VARCHAR(255), msocial_fee VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    CALL sp_controls_require(mcode, 'Regime code');
    INSERT INTO cat_regimes (code, description, default_cpc_code, set_to_zero, adminfee, requires_duedate, bond, social_fee, performed_by)
      VALUES (TRIM(mcode), mdescription, mdefault_cpc_code, mzero_out, madmin_fee, mdue_date, mbond, msocial_fee, mperformed_by);
  ELSEIF moperation = 'MODIFY' THEN
    UPDATE cat_regimes SET description = mdescription, default_cpc_code = mdefault_cpc_code, set_to_zero = mzero_out, adminfee = madmin_fee,
      requires_duedate = mdue_date, bond = mbond, social_fee = msocial_fee, performed_by = mperformed_by WHERE code = mcode;
  END IF;
  SELECT code, description, default_cpc_code, set_to_zero, adminfee, requires_duedate, bond, social_fee FROM cat_regimes ORDER BY code;
END //

CREATE OR REPLACE PROCEDURE sp_cat_cpcs(moperation VARCHAR(255), mregime VARCHAR(255), mcpc VARCHAR(255), mdescription TEXT, mcfz VARCHAR(255),
  mbond VARCHAR(255), mperformed_by VARCHAR(255), mdefault_social_fee_code VARCHAR(255), mdefault_admin_fee_code VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    CALL sp_controls_require(mregime, 'Regime code');
    CALL sp_controls_require(mcpc, 'CPC code');
    INSERT INTO cat_cpcs (regime, code, description, cfz, bond, default_social_fee_code, default_admin_fee_code, performed_by)
      VALUES (TRIM(mregime), TRIM(mcpc), mdescription, mcfz, mbond, IFNULL(mdefault_social_fee_code, ''), IFNULL(mdefault_admin_fee_code, ''), mperformed_by);
  ELSEIF moperation = 'MODIFY' THEN
    UPDATE cat_cpcs SET description = mdescription, cfz = mcfz, bond = mbond, default_social_fee_code = IFNULL(mdefault_social_fee_code, ''),
      default_admin_fee_code = IFNULL(mdefault_admin_fee_code, ''), performed_by = mperformed_by WHERE regime = mregime AND code = mcpc;
  END IF;
  SELECT c.regime, c.code, c.description, c.cfz, c.bond, IFNULL(r.description, '') AS regime_description,
    c.default_social_fee_code, c.default_admin_fee_code
  FROM cat_cpcs c LEFT JOIN cat_regimes r ON r.code = c.regime
  WHERE moperation NOT IN ('STARTUP', 'REGIME') OR IFNULL(mregime, '') IN ('', 'X') OR c.regime = mregime ORDER BY c.regime, c.code;
  IF moperation = 'STARTUP' THEN
    SELECT fee_code, description FROM cat_fees_additional ORDER BY fee_code;
    SELECT fee_code, description FROM cat_fees_admin ORDER BY fee_code;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_cat_customs_procedures(moperation VARCHAR(255), mcode VARCHAR(255), mdescription TEXT, mid_exemption VARCHAR(255),
  met_exemption VARCHAR(255), mex_exemption VARCHAR(255), mgst_exemption VARCHAR(255), mrrd_exemption VARCHAR(255), mperformed_by VARCHAR(255),
  mapply_alternate VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    CALL sp_controls_require(mcode, 'Procedure code');
    INSERT INTO cat_customs_procedures VALUES (TRIM(mcode), mdescription, fn_controls_num(mid_exemption), fn_controls_num(met_exemption),
      fn_controls_num(mex_exemption), fn_controls_num(mgst_exemption), fn_controls_num(mrrd_exemption), IFNULL(mapply_alternate, 'N'), mperformed_by);
  ELSEIF moperation = 'MODIFY' THEN
    UPDATE cat_customs_procedures SET description = mdescription, id_exemption = fn_controls_num(mid_exemption),
      et_exemption = fn_controls_num(met_exemption), ex_exemption = fn_controls_num(mex_exemption), gst_exemption = fn_controls_num(mgst_exemption),
      rrd_exemption = fn_controls_num(mrrd_exemption), apply_alternate = IFNULL(mapply_alternate, 'N'), performed_by = mperformed_by WHERE code = mcode;
  END IF;
  SELECT code, description, id_exemption, et_exemption, ex_exemption, gst_exemption, rrd_exemption, apply_alternate
    FROM cat_customs_procedures ORDER BY code;
  SELECT calculation_mode, description FROM cat_procedure_modes ORDER BY calculation_mode;
END //

CREATE OR REPLACE PROCEDURE sp_cat_vessels(moperation VARCHAR(255), mvessel_name TEXT, mcountry_code VARCHAR(255), mtransport_code VARCHAR(255),
  mvessel_code VARCHAR(255), mcreated_by VARCHAR(255), mperformed_by VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    CALL sp_controls_require(mvessel_code, 'Vessel code');
    INSERT INTO cat_vessels (vessel_code, vessel_name, country_code, transport_code, created_by, performed_by)
      VALUES (TRIM(mvessel_code), mvessel_name, IFNULL(mcountry_code, ''), IFNULL(mtransport_code, ''), mcreated_by, mperformed_by);
  ELSEIF moperation = 'MODIFY' THEN
    UPDATE cat_vessels SET vessel_name = mvessel_name, country_code = IFNULL(mcountry_code, ''), transport_code = IFNULL(mtransport_code, ''),
      performed_by = mperformed_by WHERE vessel_code = mvessel_code;
  ELSEIF moperation = 'STARTUP' THEN
    SELECT code, description FROM cat_countries ORDER BY description;
    SELECT transport_code, description FROM cat_transport_modes ORDER BY transport_code;
  END IF;
  SELECT record_number, vessel_code, vessel_name, country_code, transport_code FROM cat_vessels ORDER BY vessel_name;
END //

CREATE OR REPLACE PROCEDURE sp_cat_declarants(moperation VARCHAR(255), mcode VARCHAR(255), mdescription TEXT, mstreet VARCHAR(255),
  mcity VARCHAR(255), mdistrict VARCHAR(255), mpobox VARCHAR(255), mworkphone VARCHAR(255), mfax VARCHAR(255), mcellular VARCHAR(255),
  memailaddress VARCHAR(255), mperformed_by VARCHAR(255), macronym VARCHAR(255), minactive VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    CALL sp_controls_require(mcode, 'Declarant code');
    INSERT INTO cat_declarants (code, description, street, city, district, pobox, workphone, fax, cellular, emailaddress, acronym, inactive, performed_by)
      VALUES (TRIM(mcode), mdescription, mstreet, mcity, mdistrict, mpobox, mworkphone, mfax, mcellular, memailaddress, macronym, minactive, mperformed_by);
  ELSEIF moperation = 'MODIFY' THEN
    UPDATE cat_declarants SET description = mdescription, street = mstreet, city = mcity, district = mdistrict, pobox = mpobox,
      workphone = mworkphone, fax = mfax, cellular = mcellular, emailaddress = memailaddress, acronym = macronym, inactive = minactive,
      performed_by = mperformed_by WHERE code = mcode;
  END IF;
  IF moperation = 'LOCATE_SIGNATURE' THEN
    SELECT code, signature FROM cat_declarants WHERE code = mcode;
  ELSE
    SELECT code, description, street, city, district, pobox, workphone, fax, cellular, emailaddress, acronym, inactive
      FROM cat_declarants WHERE moperation <> 'LOCATE' OR code = mcode ORDER BY code;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_cat_case_conversions(moperation VARCHAR(255), mdescription TEXT, mmultiplier VARCHAR(255),
  mrecord_number VARCHAR(255), mdivisor VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    CALL sp_controls_require(mdescription, 'Description');
    INSERT INTO cat_case_conversions (description, multiplier, divide_by)
      VALUES (mdescription, fn_controls_num(mmultiplier), fn_controls_num(mdivisor));
  ELSEIF moperation = 'MODIFY' THEN
    UPDATE cat_case_conversions SET description = mdescription, multiplier = fn_controls_num(mmultiplier), divide_by = fn_controls_num(mdivisor)
      WHERE record_number = fn_controls_num(mrecord_number);
  END IF;
  SELECT record_number, description, multiplier, divide_by FROM cat_case_conversions ORDER BY description;
END //

-- The fee screen sends MODIFY (or nothing) for a new code too, so a save adds the code when it is not there yet;
-- its New leaves the read-only code blank, so a blank code gets the next F<n>.
CREATE OR REPLACE PROCEDURE sp_cat_fees_additional(moperation VARCHAR(255), mfee_code VARCHAR(255), mrate VARCHAR(255), munit VARCHAR(255),
  mcif VARCHAR(255), mdescription TEXT, mcoefficient VARCHAR(255), mextension_mode VARCHAR(255), musername VARCHAR(255))
BEGIN
  IF moperation <> 'SELECTION' THEN
    IF TRIM(IFNULL(mfee_code, '')) = '' THEN
      SELECT CONCAT('F', IFNULL(MAX(CAST(SUBSTRING(fee_code, 2) AS UNSIGNED)), 0) + 1) INTO mfee_code FROM cat_fees_additional WHERE fee_code REGEXP '^F[0-9]+$';
    END IF;
    INSERT INTO cat_fees_additional (fee_code, description, rate, unit, cif, coefficient, extension_mode, performed_by)
      VALUES (TRIM(mfee_code), mdescription, fn_controls_num(mrate), IFNULL(munit, ''), mcif, fn_controls_num(mcoefficient),
        IFNULL(NULLIF(mextension_mode, ''), 'REGULAR'), musername)
      ON DUPLICATE KEY UPDATE description = VALUES(description), rate = VALUES(rate), unit = VALUES(unit), cif = VALUES(cif),
        coefficient = VALUES(coefficient), extension_mode = VALUES(extension_mode), performed_by = VALUES(performed_by);
  END IF;
  SELECT fee_code, description, rate, unit, cif, coefficient, extension_mode, regime_code, cpc_code, tariff_no FROM cat_fees_additional ORDER BY fee_code;
END //

CREATE OR REPLACE PROCEDURE sp_cat_fees_admin(moperation VARCHAR(255), mfee_code VARCHAR(255), mrate VARCHAR(255), munit VARCHAR(255),
  mcif VARCHAR(255), mdescription TEXT, mcoefficient VARCHAR(255), mextension_mode VARCHAR(255))
BEGIN
  IF moperation <> 'SELECTION' THEN
    IF TRIM(IFNULL(mfee_code, '')) = '' THEN
      SELECT CONCAT('F', IFNULL(MAX(CAST(SUBSTRING(fee_code, 2) AS UNSIGNED)), 0) + 1) INTO mfee_code FROM cat_fees_admin WHERE fee_code REGEXP '^F[0-9]+$';
    END IF;
    INSERT INTO cat_fees_admin (fee_code, description, rate, unit, cif, coefficient, extension_mode)
      VALUES (TRIM(mfee_code), mdescription, fn_controls_num(mrate), IFNULL(munit, ''), mcif, fn_controls_num(mcoefficient),
        IFNULL(NULLIF(mextension_mode, ''), 'REGULAR'))
      ON DUPLICATE KEY UPDATE description = VALUES(description), rate = VALUES(rate), unit = VALUES(unit), cif = VALUES(cif),
        coefficient = VALUES(coefficient), extension_mode = VALUES(extension_mode);
  END IF;
  SELECT fee_code, description, rate, unit, cif, coefficient, extension_mode, regime_code, cpc_code, tariff_no FROM cat_fees_admin ORDER BY fee_code;
END //

CREATE OR REPLACE PROCEDURE sp_cat_fees_other(moperation VARCHAR(255), mfee_description TEXT, mfee_amount VARCHAR(255), mdefault_cost VARCHAR(255),
  mfee_status VARCHAR(255), mfee_code VARCHAR(255), mcalculate_loss VARCHAR(255), mapply_gst VARCHAR(255), mthird_schedule VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    CALL sp_controls_require(mfee_code, 'Item code');
    INSERT INTO cat_fees_other VALUES (TRIM(mfee_code), mfee_description, fn_controls_num(mfee_amount), mdefault_cost, mfee_status,
      mcalculate_loss, mapply_gst, mthird_schedule);
  ELSEIF moperation = 'MODIFY' THEN
    UPDATE cat_fees_other SET fee_description = mfee_description, fee_amount = fn_controls_num(mfee_amount), default_cost = mdefault_cost,
      fee_status = mfee_status, calculate_loss = mcalculate_loss, apply_gst = mapply_gst, third_schedule = mthird_schedule WHERE fee_code = mfee_code;
  END IF;
  SELECT fee_code, fee_description, fee_amount, default_cost, fee_status, calculate_loss, apply_gst, third_schedule FROM cat_fees_other ORDER BY fee_code;
END //

CREATE OR REPLACE PROCEDURE sp_cat_bank_branches(moperation VARCHAR(255), mbank_code VARCHAR(255), mbranch_code VARCHAR(255), mdescription TEXT,
  maddress1 VARCHAR(255), maddress2 VARCHAR(255), musername VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    CALL sp_controls_require(mbank_code, 'Bank code');
    CALL sp_controls_require(mbranch_code, 'Branch code');
    INSERT INTO cat_bank_branches (bank_code, branch_code, branchID, branch_name, address1, address2, created_by)
      VALUES (TRIM(mbank_code), TRIM(mbranch_code), CONCAT(TRIM(mbank_code), '-', TRIM(mbranch_code)), mdescription,
        IFNULL(maddress1, ''), IFNULL(maddress2, ''), musername);
  ELSEIF moperation = 'MODIFY' THEN
    UPDATE cat_bank_branches SET branch_name = mdescription, address1 = IFNULL(maddress1, ''), address2 = IFNULL(maddress2, '')
      WHERE bank_code = mbank_code AND branch_code = mbranch_code;
  ELSEIF moperation = 'STARTUP' THEN
    SELECT code, description FROM cat_banks ORDER BY description;
  END IF;
  SELECT record_number, bank_code, branch_code, branchID AS branch_id, branch_name, address1, address2
    FROM cat_bank_branches ORDER BY bank_code, branch_name;
END //

CREATE OR REPLACE PROCEDURE sp_cat_currencies(moperation VARCHAR(255), mcode VARCHAR(255), mdescription TEXT, mexchange_rate VARCHAR(255),
  mperformed_by VARCHAR(255))
BEGIN
  SELECT code, description, exchange_rate FROM cat_currencies WHERE moperation <> 'LOCATE' OR code = mcode ORDER BY code;
END //

CREATE OR REPLACE PROCEDURE sp_cat_default_values(moperation_type VARCHAR(255), mcustomer TEXT, mbusinessaddress TEXT, mcity VARCHAR(255),
  mofficetelephone VARCHAR(255), mcellular VARCHAR(255), memailaddress VARCHAR(255), mtransactiontype VARCHAR(255), mcountry_code VARCHAR(255),
  mimporter_code VARCHAR(255), msupplier_code VARCHAR(255), mdefault_currency VARCHAR(255), mdeclaration_code VARCHAR(255),
  mloading_code VARCHAR(255), mlastport_code VARCHAR(255), mdelivery_code VARCHAR(255), mbranch_code VARCHAR(255), mpayment_code VARCHAR(255),
  mgoods_location_code VARCHAR(255), moffice_code VARCHAR(255), mdeclarant_code VARCHAR(255), mgrouping_mode VARCHAR(255),
  mfile_filter VARCHAR(255), mvehicletype_code VARCHAR(255), mdestination VARCHAR(255), mcustoms_department VARCHAR(255),
  mloss_of_exchange VARCHAR(255), mfinancial_id VARCHAR(255), mvessel_code VARCHAR(255), mdischarge_place VARCHAR(255), mcpc_code VARCHAR(255),
  minv_department_code VARCHAR(255), minv_package_code VARCHAR(255), minv_ec_code VARCHAR(255), minv_general_code VARCHAR(255),
  minv_catalogue_code VARCHAR(255), minv_net_weight VARCHAR(255), minv_gross_weight VARCHAR(255), minv_tariff_number VARCHAR(255),
  mregime_code VARCHAR(255), mwarehouse_code VARCHAR(255), magreement_code VARCHAR(255), mshipment_docs VARCHAR(255), masycuda_path TEXT,
  malreno_path TEXT, mline_length VARCHAR(255), mfrombond_supplier VARCHAR(255), mfrombond_vessel VARCHAR(255), mexport_path TEXT,
  mperformed_by VARCHAR(255), lan_exchange VARCHAR(255), mthird_schedule VARCHAR(255), mwarehouse_limit_days VARCHAR(255),
  mbol_type_code VARCHAR(255), mbol_nature_code VARCHAR(255), mbol_freight_code VARCHAR(255), msocial_fee_code VARCHAR(255),
  minclude_landing VARCHAR(255), madmin_fee_code VARCHAR(255))
BEGIN
  IF moperation_type = 'MODIFY' THEN
    UPDATE cat_default_values SET CustomerName = mcustomer, BusinessAddress = mbusinessaddress, City = mcity, OfficeTelephone = mofficetelephone,
      Cellular = mcellular, EmailAddress = memailaddress, transactiontype = mtransactiontype, country_code = mcountry_code,
      importer_code = mimporter_code, supplier_code = msupplier_code, currency_code = mdefault_currency, declaration_code = mdeclaration_code,
      loading_code = mloading_code, lastport_code = mlastport_code, delivery_code = mdelivery_code, branch_code = mbranch_code,
      payment_code = mpayment_code, goods_location_code = mgoods_location_code, office_code = moffice_code, declarant_code = mdeclarant_code,
      grouping_mode = mgrouping_mode, file_filter = mfile_filter, vehicletype_code = mvehicletype_code, destination = mdestination,
      customs_department = mcustoms_department, loss_of_exchange = fn_controls_num(mloss_of_exchange), financial_id = fn_controls_num(mfinancial_id),
      vessel_code = mvessel_code, discharge_place = mdischarge_place, cpc_code = mcpc_code, inv_department_code = minv_department_code,
      inv_package_code = minv_package_code, inv_ec_code = minv_ec_code, inv_general_code = minv_general_code,
      inv_catalogue_code = minv_catalogue_code, inv_net_weight = fn_controls_num(minv_net_weight),
      inv_gross_weight = fn_controls_num(minv_gross_weight), inv_tariff_number = minv_tariff_number, regime_code = mregime_code,
      warehouse_code = mwarehouse_code, agreement_code = magreement_code, shipment_docs = mshipment_docs, asycuda_path = masycuda_path,
      alreno_path = malreno_path, line_length = fn_controls_num(mline_length), frombond_supplier = mfrombond_supplier,
      frombond_vessel = mfrombond_vessel, export_path = mexport_path, lan_exchange = fn_controls_num(lan_exchange),
      third_schedule = fn_controls_num(mthird_schedule), warehouse_limit_days = fn_controls_num(mwarehouse_limit_days),
      bol_type_code = mbol_type_code, bol_nature_code = mbol_nature_code, bol_freight_code = mbol_freight_code,
      social_fee_code = msocial_fee_code, Include_landing = minclude_landing, admin_fee_code = madmin_fee_code,
      performed_by = mperformed_by, date_performed = NOW(),
      -- the port names follow the port codes (cat_locodes, the list frmlocodes picks from)
      loading_description = IFNULL((SELECT description FROM cat_locodes WHERE code = mloading_code), ''),
      loading_country = IFNULL((SELECT country FROM cat_locodes WHERE code = mloading_code), ''),
      previous_description = IFNULL((SELECT description FROM cat_locodes WHERE code = mlastport_code), ''),
      previous_country = IFNULL((SELECT country FROM cat_locodes WHERE code = mlastport_code), '');
  END IF;
  SELECT * FROM cat_default_values ORDER BY record_number LIMIT 1;
  SELECT financial_id, financial_description, subtransaction FROM cat_financial_transactions ORDER BY financial_id;
END //

CREATE OR REPLACE PROCEDURE sp_cat_tariff_book(moperation VARCHAR(255), mtariff_no VARCHAR(255), mitem TEXT, mdescription TEXT,
  mrpt_unit VARCHAR(255), mdiscontinued VARCHAR(255), mprice_controlled VARCHAR(255), mlicense_required VARCHAR(255),
  msupplementary1 VARCHAR(255), msupplementary2 VARCHAR(255), mvin_required VARCHAR(255), mstock_number VARCHAR(255), midmode VARCHAR(255))
BEGIN
  DECLARE mtariff VARCHAR(255) DEFAULT mtariff_no;
  CASE moperation
  WHEN 'STARTUP' THEN
    SELECT chapter, description FROM cat_tariff_chapters ORDER BY chapter;
    SELECT code, description FROM cat_agreements ORDER BY code;
    SELECT code, description FROM cat_reporting_units ORDER BY code;
    SELECT fee_code AS social_fee, description FROM cat_fees_additional ORDER BY fee_code;
    SELECT exciserate_id, description FROM cat_excise_rates ORDER BY exciserate_id;
    SELECT rrdrate_id, description FROM cat_rrd_rates ORDER BY rrdrate_id;
    SELECT fee_code AS admin_fee, description FROM cat_fees_admin ORDER BY fee_code;
  WHEN 'CLONE_STARTUP' THEN
    SELECT code, description FROM cat_agreements ORDER BY code;
  WHEN 'CLONE' THEN
    CALL sp_controls_require(mtariff_no, 'Destination agreement');
    CALL sp_controls_require(mitem, 'Source agreement');
    INSERT INTO cat_rates (tariff_no, agreement_code, id_rate, et_rate, rrdrate_id, gst_rate, tax_status, social_fee, admin_fee, excise_rate, date_modified)
      SELECT tariff_no, mtariff_no, id_rate, et_rate, rrdrate_id, gst_rate, tax_status, social_fee, admin_fee, excise_rate, NOW()
      FROM cat_rates WHERE agreement_code = mitem
      ON DUPLICATE KEY UPDATE id_rate = VALUES(id_rate), et_rate = VALUES(et_rate), rrdrate_id = VALUES(rrdrate_id), gst_rate = VALUES(gst_rate),
        tax_status = VALUES(tax_status), social_fee = VALUES(social_fee), admin_fee = VALUES(admin_fee), excise_rate = VALUES(excise_rate),
        date_modified = NOW();
  WHEN 'HSNUM' THEN SELECT * FROM view_tariff_lines WHERE tariff_no LIKE mtariff_no ORDER BY tariff_no;
  WHEN 'DESCRIPTION' THEN SELECT * FROM view_tariff_lines WHERE description LIKE mdescription OR item LIKE mdescription ORDER BY tariff_no;
  WHEN 'CHAPTER' THEN SELECT * FROM view_tariff_lines WHERE tariff_no LIKE CONCAT(mtariff_no, '%') ORDER BY tariff_no;
  WHEN 'LOCATE' THEN SELECT * FROM view_tariff_lines WHERE tariff_no = mtariff_no;
  WHEN 'TARIFF NUMBER' THEN
    SELECT * FROM view_tariff_lines WHERE tariff_no = mtariff_no;
    SELECT * FROM view_tax_rates WHERE tariff_no = mtariff_no ORDER BY agreement_code;
  WHEN 'ADDITION' THEN
    CALL sp_controls_require(mtariff_no, 'Tariff number');
    INSERT INTO cat_tariff_book (tariff_no, item, description, rpt_unit, discontinued, price_controlled, license_required, supplementary1,
      supplementary2, vin_required, calculation_mode, date_modified)
      VALUES (TRIM(mtariff_no), mitem, mdescription, IFNULL(NULLIF(mrpt_unit, ''), 'NONE'), mdiscontinued, mprice_controlled, mlicense_required,
        IFNULL(NULLIF(msupplementary1, ''), 'NONE'), IFNULL(NULLIF(msupplementary2, ''), 'NONE'), mvin_required,
        IFNULL(NULLIF(midmode, ''), 'P'), NOW());
  WHEN 'MODIFY' THEN
    UPDATE cat_tariff_book SET item = mitem, description = mdescription, rpt_unit = IFNULL(NULLIF(mrpt_unit, ''), 'NONE'),
      discontinued = mdiscontinued, price_controlled = mprice_controlled, license_required = mlicense_required,
      supplementary1 = IFNULL(NULLIF(msupplementary1, ''), 'NONE'), supplementary2 = IFNULL(NULLIF(msupplementary2, ''), 'NONE'),
      vin_required = mvin_required, calculation_mode = IFNULL(NULLIF(midmode, ''), calculation_mode), date_modified = NOW()
    WHERE tariff_no = mtariff_no;
  WHEN 'RATES' THEN
    SELECT * FROM view_tax_rates WHERE tariff_no = mtariff_no AND agreement_code = mdescription;
    SELECT * FROM view_tax_rates WHERE tariff_no = mtariff_no ORDER BY agreement_code;
  WHEN 'STOCK_NUMBER' THEN
    -- mtariff_no carries the agreement code here; the tariff comes from the stock item.
    SELECT i.tariff_no INTO mtariff FROM cat_inventory i WHERE i.stock_no = mstock_number LIMIT 1;
    SELECT * FROM view_tax_rates WHERE tariff_no = mtariff AND agreement_code = mtariff_no;
  ELSE SELECT * FROM view_tariff_lines WHERE tariff_no = mtariff_no;
  END CASE;
END //

CREATE OR REPLACE PROCEDURE sp_cat_rates(moperation VARCHAR(255), mtariff VARCHAR(255), magreement_code VARCHAR(255), mid_rate VARCHAR(255),
  met_rate VARCHAR(255), mrrdrate_id VARCHAR(255), mgst_rate VARCHAR(255), mtax_status VARCHAR(255), msocial_fee VARCHAR(255),
  madmin_fee VARCHAR(255), mexcise_rate VARCHAR(255), mperformed_by VARCHAR(255))
BEGIN
  IF moperation = 'ADJUST_DATE' THEN
    UPDATE cat_default_values SET tariff_updated_on = NOW();
  ELSEIF moperation IN ('LOCATE', 'CORRECT_RATES') THEN
    SELECT * FROM view_tax_rates WHERE tariff_no = mtariff AND agreement_code = magreement_code;
  ELSE
    IF moperation = 'ADDITION' THEN
      CALL sp_controls_require(mtariff, 'Tariff number');
      CALL sp_controls_require(magreement_code, 'Agreement code');
      INSERT INTO cat_rates (tariff_no, agreement_code, id_rate, et_rate, rrdrate_id, gst_rate, tax_status, social_fee, admin_fee, excise_rate,
        performed_by, date_modified)
        VALUES (TRIM(mtariff), TRIM(magreement_code), fn_controls_num(mid_rate), fn_controls_num(met_rate), fn_controls_num(mrrdrate_id),
          fn_controls_num(mgst_rate), IFNULL(NULLIF(mtax_status, ''), 'ACTIVE'), IFNULL(msocial_fee, ''), IFNULL(madmin_fee, ''),
          fn_controls_num(mexcise_rate), mperformed_by, NOW());
    ELSEIF moperation = 'MODIFY' THEN
      UPDATE cat_rates SET id_rate = fn_controls_num(mid_rate), et_rate = fn_controls_num(met_rate), rrdrate_id = fn_controls_num(mrrdrate_id),
        gst_rate = fn_controls_num(mgst_rate), tax_status = IFNULL(NULLIF(mtax_status, ''), tax_status), social_fee = IFNULL(msocial_fee, ''),
        admin_fee = IFNULL(madmin_fee, ''), excise_rate = fn_controls_num(mexcise_rate), performed_by = mperformed_by, date_modified = NOW()
      WHERE tariff_no = mtariff AND agreement_code = magreement_code;
    END IF;
    SELECT * FROM view_tax_rates WHERE tariff_no = mtariff ORDER BY agreement_code;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_cat_rrd_utility(moperation VARCHAR(255), mtariff_number VARCHAR(255), mrrd_rate_id VARCHAR(255), mrate_type VARCHAR(255))
BEGIN
  IF moperation = 'MODIFY' THEN
    UPDATE cat_tariff_book SET rrd_type = IFNULL(mrate_type, '') WHERE tariff_no = mtariff_number;
  ELSE
    SELECT r.tariff_no, r.rrdrate_id, d.rate_type FROM cat_rates r JOIN cat_rrd_rates d ON d.rrdrate_id = r.rrdrate_id
      WHERE r.rrdrate_id <> 0 ORDER BY r.tariff_no;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_refresh_tax_rates(mrpt_unit VARCHAR(255), mid_rate VARCHAR(255), mcalculation_mode VARCHAR(255),
  mgst_rate VARCHAR(255), met_rate VARCHAR(255), mexcise_divisor VARCHAR(255), mexcise_symbol VARCHAR(255), mrrdrate_id VARCHAR(255),
  mrrd_base VARCHAR(255), mrrd_units VARCHAR(255), mrrd_rate VARCHAR(255), mexcise_rate VARCHAR(255), mrecord_number VARCHAR(255),
  mexciserate_id VARCHAR(255))
BEGIN
  UPDATE data_entry_items SET rpt_unit = mrpt_unit, id_rate = fn_controls_num(mid_rate), calculation_mode = mcalculation_mode,
    gst_rate = fn_controls_num(mgst_rate), et_rate = fn_controls_num(met_rate), excise_divisor = fn_controls_num(mexcise_divisor),
    excise_mode = LEFT(IFNULL(mexcise_symbol, ''), 1), rrdrate_id = fn_controls_num(mrrdrate_id), rrd_mode = LEFT(IFNULL(mrrd_base, ''), 1),
    rrd_unit = fn_controls_num(mrrd_units), rrd_rate = fn_controls_num(mrrd_rate), excise_rate = fn_controls_num(mexcise_rate),
    exciserate_id = fn_controls_num(mexciserate_id)
  WHERE record_number = fn_controls_num(mrecord_number);
END //

-- Importers and suppliers share one body; mtable is only ever cat_importers or cat_suppliers.
CREATE OR REPLACE PROCEDURE sp_cat_partners(mtable VARCHAR(20), moperation VARCHAR(255), mcode VARCHAR(255), mname TEXT, mstreet VARCHAR(255),
  mcity VARCHAR(255), mdistrict VARCHAR(255), mpobox VARCHAR(255), mphone VARCHAR(255), mfax VARCHAR(255), memail VARCHAR(255),
  mcontact VARCHAR(255), minactive VARCHAR(255), mcpc_dutyfree VARCHAR(255), mcpc_dutypaid VARCHAR(255), mtin_number VARCHAR(255),
  mdefault_account VARCHAR(255), mcellular VARCHAR(255), mwebsite VARCHAR(255), mperformed_by VARCHAR(255), mticker VARCHAR(255),
  mcountry_code VARCHAR(255))
BEGIN
  DECLARE mcols TEXT DEFAULT 'code, name, street, city, district, pobox, phone, fax, email, contact, inactive, cpc_dutyfree, cpc_dutypaid, tin_number, default_account, cellular, website, ticker, country_code';
  IF moperation IN ('SELECTION', 'LOCATE') THEN
    EXECUTE IMMEDIATE CONCAT('SELECT ', mcols, ' FROM ', mtable, ' WHERE ? <> ''LOCATE'' OR code = ? ORDER BY name') USING moperation, mcode;
    IF moperation = 'SELECTION' THEN
      SELECT code, description FROM cat_countries ORDER BY description;
      SELECT code, description, location, 'N' AS selected FROM cat_warehouses ORDER BY code;
    ELSE
      SELECT w.warehouse_code, h.description, h.location, 'Y' AS selected FROM cat_importer_warehouse w
        LEFT JOIN cat_warehouses h ON h.code = w.warehouse_code WHERE w.importer_code = mcode ORDER BY w.warehouse_code;
    END IF;
  ELSEIF moperation = 'ADDITION' THEN
    CALL sp_controls_require(mcode, 'Code');
    EXECUTE IMMEDIATE CONCAT('INSERT INTO ', mtable, ' (', mcols, ', performed_by, date_modified) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,NOW())')
      USING TRIM(mcode), mname, mstreet, mcity, mdistrict, mpobox, mphone, mfax, memail, mcontact, IF(minactive = 'Y', 'Y', 'N'), mcpc_dutyfree,
        mcpc_dutypaid, mtin_number, IF(mdefault_account = 'Y', 'Y', 'N'), mcellular, mwebsite, LEFT(IFNULL(mticker, ''), 5),
        IFNULL(mcountry_code, ''), mperformed_by;
  ELSEIF moperation = 'CHANGE' THEN
    EXECUTE IMMEDIATE CONCAT('UPDATE ', mtable, ' SET name=?, street=?, city=?, district=?, pobox=?, phone=?, fax=?, email=?, contact=?, inactive=?,',
      ' cpc_dutyfree=?, cpc_dutypaid=?, tin_number=?, default_account=?, cellular=?, website=?, ticker=?, country_code=?, performed_by=?,',
      ' date_modified=NOW() WHERE code=?')
      USING mname, mstreet, mcity, mdistrict, mpobox, mphone, mfax, memail, mcontact, IF(minactive = 'Y', 'Y', 'N'), mcpc_dutyfree, mcpc_dutypaid,
        mtin_number, IF(mdefault_account = 'Y', 'Y', 'N'), mcellular, mwebsite, LEFT(IFNULL(mticker, ''), 5), IFNULL(mcountry_code, ''),
        mperformed_by, mcode;
  ELSEIF moperation = 'UPDATE_TICKER' THEN
    EXECUTE IMMEDIATE CONCAT('UPDATE ', mtable, ' SET ticker=?, performed_by=?, date_modified=NOW() WHERE code=?')
      USING LEFT(IFNULL(mticker, ''), 5), mperformed_by, mcode;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_cat_importers(moperation VARCHAR(255), mcode VARCHAR(255), mname TEXT, mstreet VARCHAR(255), mcity VARCHAR(255),
  mdistrict VARCHAR(255), mpobox VARCHAR(255), mphone VARCHAR(255), mfax VARCHAR(255), memail VARCHAR(255), mcontact VARCHAR(255),
  minactive VARCHAR(255), mcpc_dutyfree VARCHAR(255), mcpc_dutypaid VARCHAR(255), mtin_number VARCHAR(255), mdefault_account VARCHAR(255),
  mcellular VARCHAR(255), mwebsite VARCHAR(255), mperformed_by VARCHAR(255), mticker VARCHAR(255), mcountry_code VARCHAR(255))
  CALL sp_cat_partners('cat_importers', moperation, mcode, mname, mstreet, mcity, mdistrict, mpobox, mphone, mfax, memail, mcontact, minactive,
    mcpc_dutyfree, mcpc_dutypaid, mtin_number, mdefault_account, mcellular, mwebsite, mperformed_by, mticker, mcountry_code) //

CREATE OR REPLACE PROCEDURE sp_cat_suppliers(moperation VARCHAR(255), mcode VARCHAR(255), mname TEXT, mstreet VARCHAR(255), mcity VARCHAR(255),
  mdistrict VARCHAR(255), mpobox VARCHAR(255), mphone VARCHAR(255), mfax VARCHAR(255), memail VARCHAR(255), mcontact VARCHAR(255),
  minactive VARCHAR(255), mcpc_dutyfree VARCHAR(255), mcpc_dutypaid VARCHAR(255), mtin_number VARCHAR(255), mdefault_account VARCHAR(255),
  mcellular VARCHAR(255), mwebsite VARCHAR(255), mperformed_by VARCHAR(255), mticker VARCHAR(255), mcountry_code VARCHAR(255))
  CALL sp_cat_partners('cat_suppliers', moperation, mcode, mname, mstreet, mcity, mdistrict, mpobox, mphone, mfax, memail, mcontact, minactive,
    mcpc_dutyfree, mcpc_dutypaid, mtin_number, mdefault_account, mcellular, mwebsite, mperformed_by, mticker, mcountry_code) //

CREATE OR REPLACE PROCEDURE sp_cat_importer_warehouse(moperation VARCHAR(255), mimporter_code VARCHAR(255), mwarehouse_code VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    CALL sp_controls_require(mimporter_code, 'Importer code');
    CALL sp_controls_require(mwarehouse_code, 'Warehouse code');
    INSERT IGNORE INTO cat_importer_warehouse VALUES (TRIM(mimporter_code), TRIM(mwarehouse_code));
  END IF;
  SELECT w.warehouse_code, h.description, h.location, 'Y' AS selected FROM cat_importer_warehouse w
    LEFT JOIN cat_warehouses h ON h.code = w.warehouse_code WHERE w.importer_code = mimporter_code ORDER BY w.warehouse_code;
END //

CREATE OR REPLACE PROCEDURE sp_refresh_importers_suppliers()
BEGIN
  SELECT code, name, name AS description, street, city FROM cat_suppliers WHERE inactive <> 'Y' ORDER BY name;
  SELECT code, name, name AS description, street, city, tin_number FROM cat_importers WHERE inactive <> 'Y' ORDER BY name;
END //

DELIMITER ;
