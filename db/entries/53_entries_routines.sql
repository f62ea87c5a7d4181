-- Part 3: views and procedures of the customs entries (header, bodies, lines, ratio, duties, summary, worksheets).
-- Parameters are declared in the order and number the callers send them (bound by order); every value arrives as text.
-- The duties themselves are worked out by the program (utilities.calculate_entry_taxes); sp_entry_line_taxes
-- follows the same rules: import duty on CIF (mode P) or per supplementary unit, revenue replacement on CIF plus
-- import duty, sales tax on the base its alternate code names (A: CIF plus every duty), each exemption a
-- percentage of its full duty rounded to cents.
DELIMITER //

CREATE OR REPLACE FUNCTION fn_entries_num(v TEXT) RETURNS DECIMAL(24,8) DETERMINISTIC
  RETURN CAST(IFNULL(NULLIF(TRIM(v), ''), '0') AS DECIMAL(24,8)) //
CREATE OR REPLACE FUNCTION fn_entries_date(v TEXT) RETURNS DATETIME DETERMINISTIC
  RETURN CAST(NULLIF(TRIM(v), '') AS DATETIME) //
-- The code the program's tax rules read for the sales-tax base: a procedure's alternate code, or A (CIF plus all duties).
CREATE OR REPLACE FUNCTION fn_entries_alternate(mprocedure VARCHAR(10)) RETURNS VARCHAR(5) READS SQL DATA
  RETURN IFNULL((SELECT NULLIF(apply_alternate, 'N') FROM cat_customs_procedures WHERE code = mprocedure), 'A') //

CREATE OR REPLACE VIEW view_entry_item_details AS
  SELECT i.*, IFNULL(t.description, '') AS tariff_description,
    IFNULL(t.discontinued, 'N') AS discontinued, IFNULL(t.vin_required, 'N') AS vin_required, i.description AS inventory_description,
    i.invoice_amount + i.additional_charge - i.discount AS line_fob, 'N' AS selected, '' AS activity, 0 AS repack,
    h.entry_status, h.transaction_type AS operation
  FROM data_entry_items i JOIN data_entryheader h ON h.entry_no = i.entry_no LEFT JOIN cat_tariff_book t ON t.tariff_no = i.tariff_no //

CREATE OR REPLACE VIEW view_entry_searches AS
  SELECT h.entry_no, h.transaction_type, h.date_created, h.entry_status, h.reference_number, h.reference_number AS tracking,
    IFNULL(m.name, '') AS name, IFNULL(s.name, '') AS supplier, IFNULL(m.name, '') AS importer, h.importer_code, h.supplier_code,
    IFNULL(v.vessel_name, '') AS vessel_name, h.vessel_code, h.manifest_reference AS Manifest_reference, IFNULL(v.transport_code, '') AS Transport,
    h.created_by, IF(h.used_by = '', 'UNLOCKED', h.used_by) AS used_by, h.declaration_type, h.inventory_mode, h.grouping_mode, h.line_count AS items, 'N' AS selected
  FROM data_entryheader h LEFT JOIN cat_suppliers s ON s.code = h.supplier_code LEFT JOIN cat_importers m ON m.code = h.importer_code
    LEFT JOIN cat_vessels v ON v.vessel_code = h.vessel_code //

CREATE OR REPLACE VIEW vw_entry_body AS SELECT * FROM data_entry_bodies //

CREATE OR REPLACE VIEW view_entry_totals AS
  SELECT entry_no, entry_code, SUM(IFNULL(id_taxes, 0)) AS id_taxes, SUM(IFNULL(et_taxes, 0)) AS et_taxes, SUM(IFNULL(rrd_taxes, 0)) AS rrd_taxes,
    SUM(IFNULL(gst_taxes, 0)) AS gst_taxes, SUM(IFNULL(social_fee, 0)) AS social_fee, SUM(IFNULL(admin_fee, 0)) AS admin_fee,
    SUM(IFNULL(excise_taxes, 0)) AS excise_taxes, SUM(gst_lc) AS gst_lc,
    SUM(IFNULL(id_taxes, 0) + IFNULL(et_taxes, 0) + IFNULL(rrd_taxes, 0) + IFNULL(gst_taxes, 0) + IFNULL(excise_taxes, 0)
      + IFNULL(social_fee, 0) + IFNULL(admin_fee, 0)) AS total_taxes
  FROM data_entry_items GROUP BY entry_no, entry_code //

-- The charges of an entry in local money (FrmMain's charges grid).
CREATE OR REPLACE VIEW view_entry_charges AS
  SELECT entry_no, 'FREIGHT' AS item_type, freight AS insurance, frt_xch_rate AS xch_rate, frt_xch_currency AS currency, 'FREIGHT' AS description,
    ROUND(freight * frt_xch_rate, 2) AS local_value, ROUND(freight * frt_xch_rate, 2) AS local_cost FROM data_entryheader
  UNION ALL SELECT entry_no, 'INSURANCE', insurance, ins_xch_rate, ins_xch_currency, 'INSURANCE', ROUND(insurance * ins_xch_rate, 2),
    ROUND(insurance * ins_xch_rate, 2) FROM data_entryheader
  UNION ALL SELECT entry_no, 'DRAYAGE', drayage, dra_xch_rate, dra_xch_currency, 'DRAYAGE', ROUND(drayage * dra_xch_rate, 2),
    ROUND(drayage * dra_xch_rate, 2) FROM data_entryheader
  UNION ALL SELECT entry_no, 'OTHER', other_charges, oth_xch_rate, oth_xch_currency, 'OTHER CHARGES', ROUND(other_charges * oth_xch_rate, 2),
    ROUND(other_charges * oth_xch_rate, 2) FROM data_entryheader
  UNION ALL SELECT entry_no, 'LANDING', landing_charge, lan_xch_rate, lan_xch_currency, 'LANDING CHARGES', ROUND(landing_charge * lan_xch_rate, 2),
    ROUND(landing_charge * lan_xch_rate, 2) FROM data_entryheader //

CREATE OR REPLACE VIEW view_data_entryheader AS
  SELECT h.*, IFNULL(m.name, '') AS Consignee_name, IFNULL(m.street, '') AS Consignee_street, IFNULL(m.city, '') AS Consignee_City,
    (SELECT COUNT(*) FROM data_entry_items i WHERE i.entry_no = h.entry_no) AS noitem, h.total_packages AS nopkg
  FROM data_entryheader h LEFT JOIN cat_importers m ON m.code = h.importer_code //

CREATE OR REPLACE PROCEDURE sp_sequence_entrynumber()
BEGIN
  UPDATE data_entry_sequence SET last_number = GREATEST(last_number, IFNULL((SELECT MAX(entry_no) FROM data_entryheader), 0)) + 1 WHERE id = 1;
  SELECT last_number AS entry_number FROM data_entry_sequence WHERE id = 1;
END //

CREATE OR REPLACE PROCEDURE sp_entries_audit(mentry INT, moperation VARCHAR(25), muser VARCHAR(255))
  INSERT INTO data_entryheader_audit (entry_no, operation, performed_by, date_performed, importer_code, supplier_code, country_origin,
    default_currency, declaration_type, delivery_term, bank_branch, payment_term, goods_location, customs_office, declarant_code, Loading_port,
    Discharge_place, Manifest_reference, invoice_number, reference_number, arrival_date, document_date, entry_status, agreement_code, representative)
  SELECT entry_no, moperation, LEFT(muser, 15), NOW(), importer_code, supplier_code, country_origin, default_currency, declaration_type,
    delivery_term, bank_branch, payment_term, goods_location, customs_office, declarant_code, loading_port, discharge_place, manifest_reference,
    invoice_number, reference_number, arrival_date, document_date, entry_status, agreement_code, representative
  FROM data_entryheader WHERE entry_no = mentry //

CREATE OR REPLACE PROCEDURE sp_data_entryheader(moperation_type VARCHAR(255), mentry_no VARCHAR(255), mtransaction_type VARCHAR(255),
  mcountry_origin VARCHAR(255), mimporter_code VARCHAR(255), msupplier_code VARCHAR(255), mdefault_currency VARCHAR(255),
  mdeclaration_type VARCHAR(255), mlast_port VARCHAR(255), mdelivery_term VARCHAR(255), mbank_branch VARCHAR(255), mpayment_term VARCHAR(255),
  mgoods_location VARCHAR(255), mcustoms_office VARCHAR(255), mdeclarant_code VARCHAR(255), mloading_port VARCHAR(255), mdischarge_place VARCHAR(255),
  mmanifest_reference VARCHAR(255), minvoice_number VARCHAR(255), mreference_number VARCHAR(255), marrival_date VARCHAR(255),
  minvoice_date VARCHAR(255), mdocument_date VARCHAR(255), minventory_mode VARCHAR(255), mcreated_by VARCHAR(255), mdate_created VARCHAR(255),
  mused_by VARCHAR(255), mvessel_code VARCHAR(255), mentry_status VARCHAR(255), mfob_xch_rate VARCHAR(255), magreement_code VARCHAR(255),
  mgrouping_mode VARCHAR(255), mdocument_type_code VARCHAR(255), mdocument_number VARCHAR(255), mcontainer_number VARCHAR(255),
  mdue_date VARCHAR(255), mcargo_description TEXT, mrepresentative VARCHAR(255), mdestination VARCHAR(255), mfinancial_id VARCHAR(255),
  musername VARCHAR(255), mloss_rate VARCHAR(255), mcomments TEXT, mlancurrency VARCHAR(255), mlanrate VARCHAR(255), mconsign_descrip TEXT,
  mactual_drop_off VARCHAR(255), mmaster_document VARCHAR(255), mdeparture_date VARCHAR(255), mbol_nature_code VARCHAR(255),
  mbol_type_code VARCHAR(255), mbol_freight_code VARCHAR(255), mvoyage VARCHAR(255), mmaster_start_number VARCHAR(255),
  mtotal_weight VARCHAR(255), mtotal_packages VARCHAR(255), mcontainer_count VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_no);
  CASE moperation_type
  WHEN 'ADDITION' THEN
    IF mentry <= 0 THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'An entry number is required.'; END IF;
    INSERT INTO data_entryheader (entry_no, date_created, created_by, entry_status, arrival_date, invoice_date, document_date, due_date, departure_date,
      actual_dropoff) VALUES (mentry, NOW(), LEFT(mcreated_by, 15), 'OPEN', CURDATE(), CURDATE(), CURDATE(), CURDATE(), CURDATE(), CURDATE());
  WHEN 'UPDATE_PROCESS' THEN
    UPDATE data_entryheader SET actual_dropoff = fn_entries_date(marrival_date), payment_date = fn_entries_date(minvoice_date),
      cargo_delivery = fn_entries_date(mdocument_date), comments = mcomments WHERE entry_no = mentry;
    CALL sp_entries_audit(mentry, 'UPDATE_PROCESS', musername);
  ELSE BEGIN END;
  END CASE;
  IF moperation_type IN ('ADDITION', 'MODIFY') THEN
    UPDATE data_entryheader SET transaction_type = mtransaction_type, country_origin = IFNULL(mcountry_origin, ''),
      importer_code = IFNULL(mimporter_code, ''), supplier_code = IFNULL(msupplier_code, ''), default_currency = IFNULL(mdefault_currency, ''),
      declaration_type = IFNULL(mdeclaration_type, ''), last_port = IFNULL(mlast_port, ''), delivery_term = IFNULL(mdelivery_term, ''),
      bank_branch = IFNULL(mbank_branch, ''), payment_term = IFNULL(mpayment_term, ''), goods_location = IFNULL(mgoods_location, ''),
      customs_office = IFNULL(mcustoms_office, ''), declarant_code = IFNULL(mdeclarant_code, ''), loading_port = IFNULL(mloading_port, ''),
      discharge_place = IFNULL(mdischarge_place, ''), manifest_reference = IFNULL(mmanifest_reference, ''), invoice_number = IFNULL(minvoice_number, ''),
      reference_number = IFNULL(mreference_number, ''), arrival_date = IFNULL(fn_entries_date(marrival_date), arrival_date), invoice_date = IFNULL(fn_entries_date(minvoice_date), invoice_date),
      document_date = IFNULL(fn_entries_date(mdocument_date), document_date), inventory_mode = IFNULL(NULLIF(minventory_mode, ''), 'N'), used_by = LEFT(IFNULL(mused_by, ''), 15),
      vessel_code = IFNULL(mvessel_code, ''), entry_status = IFNULL(NULLIF(mentry_status, ''), entry_status), fob_xch_rate = fn_entries_num(mfob_xch_rate),
      agreement_code = IFNULL(magreement_code, ''), grouping_mode = IFNULL(NULLIF(mgrouping_mode, ''), grouping_mode),
      document_type_code = IFNULL(mdocument_type_code, ''), document_number = IFNULL(mdocument_number, ''), container_number = IFNULL(mcontainer_number, ''),
      due_date = IFNULL(fn_entries_date(mdue_date), due_date), cargo_description = LEFT(IFNULL(mcargo_description, ''), 100), representative = IFNULL(mrepresentative, ''),
      destination = IFNULL(mdestination, ''), financial_id = fn_entries_num(mfinancial_id), loss_rate = fn_entries_num(mloss_rate),
      lan_xch_currency = IFNULL(mlancurrency, ''), lan_xch_rate = IF(fn_entries_num(mlanrate) = 0, 1, fn_entries_num(mlanrate)),
      consignment_description = LEFT(IFNULL(mconsign_descrip, ''), 100), actual_dropoff = IFNULL(fn_entries_date(mactual_drop_off), actual_dropoff),
      master_document = IFNULL(mmaster_document, ''), departure_date = IFNULL(fn_entries_date(mdeparture_date), departure_date), bol_nature_code = IFNULL(mbol_nature_code, ''),
      bol_type_code = IFNULL(mbol_type_code, ''), bol_freight_code = IFNULL(mbol_freight_code, ''), voyage = IFNULL(mvoyage, ''),
      master_start_number = fn_entries_num(mmaster_start_number), total_weight = fn_entries_num(mtotal_weight),
      total_packages = fn_entries_num(mtotal_packages), container_count = fn_entries_num(mcontainer_count),
      default_currency = IFNULL(mdefault_currency, ''),
      frt_xch_currency = IF(frt_xch_currency = '', IFNULL(mdefault_currency, ''), frt_xch_currency),
      ins_xch_currency = IF(ins_xch_currency = '', IFNULL(mdefault_currency, ''), ins_xch_currency),
      dra_xch_currency = IF(dra_xch_currency = '', IFNULL(mdefault_currency, ''), dra_xch_currency),
      oth_xch_currency = IF(oth_xch_currency = '', IFNULL(mdefault_currency, ''), oth_xch_currency)
    WHERE entry_no = mentry;
    CALL sp_entries_audit(mentry, moperation_type, musername);
    SELECT * FROM data_entryheader WHERE entry_no = mentry;
  ELSEIF moperation_type = 'AUDIT_HEADER' THEN
    SELECT * FROM data_entryheader_audit WHERE entry_no = mentry ORDER BY rowid;
  ELSEIF moperation_type = 'BILLING_STARTUP' THEN
    -- FormBills: T0 the entries not yet billed (data_bill_entries), T1 payment terms, T2 charge items, T3 the company row.
    SELECT * FROM view_entry_searches WHERE entry_no NOT IN (SELECT entry_no FROM data_bill_entries) ORDER BY entry_no DESC;
    SELECT code, description FROM cat_payment_terms;
    SELECT fee_code AS code, fee_description AS description, fee_amount FROM cat_fees_other WHERE fee_status = 'ACTIVE' ORDER BY fee_description;
    SELECT CustomerName AS customername, BusinessAddress AS businessaddress, City AS city, OfficeTelephone AS officetelephone,
      Cellular AS cellular, EmailAddress AS emailaddress FROM cat_default_values ORDER BY record_number LIMIT 1;
  ELSEIF moperation_type <> 'UPDATE_PROCESS' THEN
    -- STARTUP / REFRESH: the lookups of FrmMain, in the order it binds them.
    SELECT code, description FROM cat_countries ORDER BY description;                                        -- T0
    SELECT code, name, name AS description, street, city, tin_number FROM cat_importers WHERE inactive <> 'Y' ORDER BY name;            -- T1
    SELECT code, name, name AS description, street, city FROM cat_suppliers WHERE inactive <> 'Y' ORDER BY name;            -- T2
    SELECT c.code, c.description, c.exchange_rate, d.CustomerName AS customername, d.BusinessAddress AS businessaddress, d.City AS city,
      d.OfficeTelephone AS officetelephone, d.Cellular AS cellular, d.EmailAddress AS emailaddress
      FROM cat_currencies c LEFT JOIN (SELECT * FROM cat_default_values LIMIT 1) d ON 1 = 1 ORDER BY c.code;   -- T3
    SELECT code, description FROM cat_regimes ORDER BY code;                                                  -- T4
    SELECT code, description FROM cat_categories;                                                             -- T5
    SELECT code, description FROM cat_delivery_terms;                                                         -- T6
    SELECT b.branchID AS branchid, b.branch_name, b.branch_code, IFNULL(k.description, '') AS description
      FROM cat_bank_branches b LEFT JOIN cat_banks k ON k.code = b.bank_code;                                 -- T7
    SELECT code, description FROM cat_payment_terms;                                                          -- T8
    SELECT code, description FROM cat_goods_locations;                                                        -- T9
    SELECT code, description FROM cat_offices;                                                                -- T10
    SELECT code, description FROM cat_declarants WHERE inactive <> 'Y';                                       -- T11
    SELECT code, description FROM cat_packages;                                                               -- T12
    SELECT vessel_code, vessel_name, transport_code FROM cat_vessels ORDER BY vessel_name;                                    -- T13
    SELECT c.regime, c.code, c.description, c.cfz, c.bond, c.default_social_fee_code, c.default_admin_fee_code FROM cat_cpcs c; -- T14
    SELECT code, description FROM cat_customs_procedures;                                                     -- T15
    SELECT grouping_mode, file_filter, tariff_number, warehouse_limit_days FROM cat_default_values ORDER BY record_number LIMIT 1; -- T16
    SELECT code, description FROM cat_agreements;                                                             -- T17
    SELECT code, description FROM cat_documents;                                                              -- T18
    SELECT code, description FROM cat_vehicle_types;                                                          -- T19
    SELECT code, description FROM cat_warehouses;                                                             -- T20
    SELECT code, description FROM cat_regions;                                                                -- T21
    SELECT code, description FROM cat_departments;                                                            -- T22
    SELECT code, description FROM cat_reporting_units;                                                        -- T23
    SELECT transport_code AS code, description FROM cat_transport_modes;                                      -- T24
    SELECT financial_id AS code, financial_description AS description FROM cat_financial_transactions;        -- T25
    SELECT code, name, description FROM cat_certificates;                                                     -- T26
    SELECT exciserate_id, description, ex_rate, excise_divisor, ex_symbol FROM cat_excise_rates;              -- T27
    SELECT rrdrate_id, description, rrd_rate, rrd_mode, rrd_units FROM cat_rrd_rates;                         -- T28
    SELECT grouping_mode, description, check_grouping, 'Y' AS valid FROM cat_grouping_modes ORDER BY sort_order; -- T29
    SELECT fee_code AS code, fee_description AS description, fee_amount FROM cat_fees_other;                  -- T30
    SELECT type_code, description FROM cat_bol_types;                                                         -- T31
    SELECT nature_code, description FROM cat_bol_natures;                                                    -- T32
    SELECT freight_code, description FROM cat_bol_freights;                                                   -- T33
    SELECT regime_code, cpc_code, tariff_code, code_type, fee_code, fee_code AS social_code FROM cat_social_extensions
      WHERE current_status = 'ACTIVE';                                                                        -- T34
    SELECT code, description FROM cat_attachment_types;                                                       -- T35
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_data_entryheader_loader(moperation VARCHAR(255), mentry_no VARCHAR(255), mcreated_by VARCHAR(255), msubentry VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_no);
  IF moperation = 'RECORD COUNT' THEN
    SELECT COUNT(*) AS record_count FROM data_entry_items WHERE entry_no = mentry;
  ELSEIF moperation = 'SELECTION' THEN
    -- a part (msubentry its entry_code): T0 its body, T1 its summary lines, T2 its documents, T3 its lines, T4 its certificates, T5 its totals
    SELECT b.* FROM data_entry_bodies b WHERE b.entry_no = mentry AND b.entry_code = fn_entries_num(msubentry);
    SELECT * FROM data_entry_summary WHERE entry_no = mentry AND entry_code = fn_entries_num(msubentry) ORDER BY invoice_group, record_number;
    SELECT a.*, IFNULL(t.description, '') AS description, b.entry_status FROM data_entry_attachments a
      LEFT JOIN cat_attachment_types t ON t.code = a.code LEFT JOIN data_entry_bodies b ON b.entry_no = a.entry_no AND b.entry_code = a.entry_code
    WHERE a.entry_no = mentry AND a.entry_code = fn_entries_num(msubentry) ORDER BY a.attachment_id;
    SELECT * FROM view_entry_item_details WHERE entry_no = mentry AND entry_code = fn_entries_num(msubentry) ORDER BY line_number;
    SELECT c.*, IFNULL(t.name, '') AS name, c.certificate_code AS code, IFNULL(t.description, '') AS description FROM data_entry_certificates c
      LEFT JOIN cat_certificates t ON t.code = c.certificate_code WHERE c.entry_no = mentry AND c.entry_code = fn_entries_num(msubentry) ORDER BY c.rowid;
    SELECT COUNT(*) AS records, SUM(invoice_amount) AS invoice_amount, SUM(additional_charge) AS additional_charge, SUM(discount) AS discount,
      SUM(freight) AS freight, SUM(cif_value) AS cif_value, SUM(gross_weight) AS gross_weight, SUM(net_weight) AS net_weight,
      SUM(packages) AS packages, SUM(quantity) AS suppl_quantity, SUM(suppl_weight) AS suppl_weight, SUM(id_taxes) AS id_taxes,
      SUM(gst_taxes) AS gst_taxes, SUM(et_taxes) AS et_taxes, SUM(rrd_taxes) AS rrd_taxes, SUM(excise_taxes) AS excise_taxes,
      SUM(social_fee) AS social_fee, SUM(admin_fee) AS admin_fee FROM data_entry_items WHERE entry_no = mentry AND entry_code = fn_entries_num(msubentry);
  ELSE
    IF moperation = 'MODIFY' AND IFNULL(mcreated_by, 'X') <> 'X' THEN
      UPDATE data_entryheader SET used_by = LEFT(mcreated_by, 15) WHERE entry_no = mentry;
    END IF;
    SELECT IFNULL(h.arrival_date, CURDATE()) AS arrival_date, IFNULL(h.invoice_date, CURDATE()) AS invoice_date, IFNULL(h.departure_date, CURDATE()) AS departure_date,
      IFNULL(h.document_date, CURDATE()) AS document_date, IFNULL(h.due_date, CURDATE()) AS due_date, h.*, h.consignment_description AS consign_descrip, IFNULL(f.financial_description, '') AS financial_description,
      IFNULL(f.subtransaction, '') AS subtransaction, IFNULL(pp.description, '') AS previous_description, IFNULL(pp.country, '') AS previous_country,
      IFNULL(lp.description, '') AS loading_description, IFNULL(lp.country, '') AS loading_country,
      (SELECT COUNT(*) FROM data_entry_items i WHERE i.entry_no = h.entry_no) AS record_count
    FROM data_entryheader h LEFT JOIN cat_financial_transactions f ON f.financial_id = h.financial_id
      LEFT JOIN cat_locodes pp ON pp.code = h.last_port LEFT JOIN cat_locodes lp ON lp.code = h.loading_port WHERE h.entry_no = mentry;  -- T0
    SELECT * FROM view_entry_item_details WHERE entry_no = mentry ORDER BY line_number;                          -- T1
    IF moperation = 'TRACKING' THEN
      SELECT * FROM data_entry_attachments WHERE entry_no = mentry;
      SELECT b.* FROM data_entry_bodies b WHERE b.entry_no = mentry;
      SELECT c.*, IFNULL(t.name, '') AS name, c.certificate_code AS code, IFNULL(t.description, '') AS description
        FROM data_entry_certificates c LEFT JOIN cat_certificates t ON t.code = c.certificate_code WHERE c.entry_no = mentry;
    ELSE
      SELECT * FROM view_entry_charges WHERE entry_no = mentry;                                                -- T2
      SELECT b.* FROM data_entry_bodies b WHERE b.entry_no = mentry ORDER BY entry_code; -- T3
      SELECT SUM(id_taxes) AS id_taxes, SUM(gst_taxes) AS gst_taxes, SUM(rrd_taxes) AS rrd_taxes, SUM(excise_taxes) AS excise_taxes,
        SUM(et_taxes) AS et_taxes, SUM(social_fee) AS social_fee, SUM(admin_fee) AS admin_fee, SUM(cif_value) AS cif_value,
        SUM(gross_weight) AS gross_weight, COUNT(*) AS total_groups
        FROM data_entry_summary WHERE entry_no = mentry;                                                         -- T4
      SELECT COUNT(*) AS records, SUM(invoice_amount) AS invoice_amount, SUM(additional_charge) AS additional_charge, SUM(discount) AS discount,
        SUM(freight) AS freight, SUM(cif_value) AS cif_value, SUM(gross_weight) AS gross_weight, SUM(net_weight) AS net_weight,
        SUM(packages) AS packages, SUM(quantity) AS suppl_quantity, SUM(suppl_weight) AS suppl_weight, SUM(id_taxes) AS id_taxes,
        SUM(gst_taxes) AS gst_taxes, SUM(et_taxes) AS et_taxes, SUM(rrd_taxes) AS rrd_taxes, SUM(excise_taxes) AS excise_taxes,
        SUM(social_fee) AS social_fee, SUM(admin_fee) AS admin_fee FROM data_entry_items WHERE entry_no = mentry;  -- T5
      SELECT * FROM view_entry_totals WHERE entry_no = mentry;                                                   -- T6
      SELECT IFNULL(SUM(gross_weight), 0) AS gross_weight, MAX(entry_group) AS total_groups, MIN(entry_group) AS first_group
        FROM data_entry_items WHERE entry_no = mentry;                                                           -- T7
      SELECT MIN(record_number) AS record_number FROM data_entry_items WHERE entry_no = mentry;                  -- T8
      SELECT * FROM data_entryheader_audit WHERE entry_no = mentry ORDER BY rowid;                               -- T9
      SELECT d.*, d.cif_value + IFNULL(d.id_taxes, 0) + IFNULL(d.et_taxes, 0) + IFNULL(d.rrd_taxes, 0) + IFNULL(d.excise_taxes, 0)
        + d.local_cost_item AS landed_cost, IFNULL(c.city, '') AS city, IFNULL(c.street, '') AS street, IFNULL(c.tin_number, '') AS tin_number,
        '' AS attachment_id, '' AS code, '' AS document_date, IFNULL(v.transport_code, '') AS transport_code, 0 AS branchid
        FROM view_entry_item_details d JOIN data_entryheader h ON h.entry_no = d.entry_no LEFT JOIN cat_importers c ON c.code = h.importer_code
        LEFT JOIN cat_vessels v ON v.vessel_code = h.vessel_code WHERE d.entry_no = mentry ORDER BY d.line_number;  -- T10
      SELECT COUNT(*) AS repack FROM data_entry_items WHERE entry_no = mentry AND stock_quantity > 0;           -- T11
      SELECT DISTINCT entry_group FROM data_entry_items WHERE entry_no = mentry AND entry_group > 0;             -- T12
    END IF;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_records_navigation(moperation VARCHAR(255), mdirection VARCHAR(255), mentry_no VARCHAR(255), mrecord_number VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_no);
  DECLARE mline INT DEFAULT IFNULL((SELECT line_number FROM data_entry_items WHERE record_number = fn_entries_num(mrecord_number)), 0);
  SELECT * FROM view_entry_item_details WHERE entry_no = mentry AND CASE mdirection WHEN 'NEXT' THEN line_number > mline
    WHEN 'PREVIOUS' THEN line_number < mline ELSE 1 END
  ORDER BY IF(mdirection IN ('LAST', 'PREVIOUS'), -line_number, line_number) LIMIT 1;
END //

CREATE OR REPLACE PROCEDURE sp_data_entry_bodies(moperation VARCHAR(255), msupplier_code VARCHAR(255), msupplier VARCHAR(255),
  msupplier_address VARCHAR(255), msupplier_city VARCHAR(255), mconsignee VARCHAR(255), mconsignee_address VARCHAR(255), mconsignee_city VARCHAR(255),
  mpayment_code VARCHAR(255), mmarks_numbers1 VARCHAR(255), mmarks_numbers2 VARCHAR(255), mentry_no VARCHAR(255), mregime_code VARCHAR(255),
  mpage_count VARCHAR(255), mitems_count VARCHAR(255), mtop_message VARCHAR(255), mcomments TEXT, mentry_code VARCHAR(255),
  mpackage_count VARCHAR(255), mcustoms_office VARCHAR(255), mcurrency_code VARCHAR(255), mexchange_rate VARCHAR(255), mdocument_type VARCHAR(255),
  mdocument_number VARCHAR(255), mcountry_code VARCHAR(255), mcontainer_number VARCHAR(255), mtransport_vessel VARCHAR(255),
  mdeclarant_code VARCHAR(255), mmanifest_reference VARCHAR(255), marrival_date VARCHAR(255), mdue_date VARCHAR(255),
  massessment_number VARCHAR(255), massessment_date VARCHAR(255), mdate_paid VARCHAR(255), mdate_delivered VARCHAR(255),
  massessment_status VARCHAR(255), mentrystatus VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_no);
  DECLARE mcode INT DEFAULT fn_entries_num(mentry_code);
  IF moperation = 'BUILD_ENTRY' THEN
    SELECT DISTINCT i.entry_code, h.supplier_code, IFNULL(s.name, '') AS supplier, IFNULL(s.street, '') AS supplier_street,
      IFNULL(s.city, '') AS supplier_city, IFNULL(m.name, '') AS consignee, IFNULL(m.street, '') AS consignee_address,
      IFNULL(m.city, '') AS consignee_city, h.payment_term, h.declaration_type AS regime_code, h.customs_office, h.default_currency,
      h.fob_xch_rate, h.document_type_code, h.document_number, h.country_origin, h.container_number, h.vessel_code, h.declarant_code,
      h.manifest_reference
    FROM data_entry_items i JOIN data_entryheader h ON h.entry_no = i.entry_no LEFT JOIN cat_suppliers s ON s.code = h.supplier_code
      LEFT JOIN cat_importers m ON m.code = h.importer_code WHERE i.entry_no = mentry ORDER BY i.entry_code;
  ELSEIF moperation = 'COUNT_PACKAGES' THEN
    SELECT IFNULL(ROUND(SUM(packages)), 0) AS packageS FROM data_entry_items WHERE entry_no = mentry AND entry_code = mcode;
  ELSE
    IF moperation = 'ADDITION' THEN
      INSERT IGNORE INTO data_entry_bodies (entry_no, entry_code) VALUES (mentry, mcode);
    END IF;
    IF moperation IN ('ADDITION', 'MODIFY_HEADER') THEN
      UPDATE data_entry_bodies SET supplier_code = IFNULL(msupplier_code, ''), supplier = IFNULL(msupplier, ''),
        supplier_address = IFNULL(msupplier_address, ''), supplier_city = IFNULL(msupplier_city, ''), consignee = IFNULL(mconsignee, ''),
        consignee_address = IFNULL(mconsignee_address, ''), consignee_city = IFNULL(mconsignee_city, ''), payment_code = IFNULL(mpayment_code, ''),
        marks_numbers1 = IFNULL(mmarks_numbers1, ''), marks_numbers2 = IFNULL(mmarks_numbers2, ''), regime_code = IFNULL(mregime_code, ''),
        page_count = fn_entries_num(mpage_count), items_count = fn_entries_num(mitems_count), top_message = IFNULL(mtop_message, ''),
        comments = mcomments, package_count = fn_entries_num(mpackage_count), customs_office = IFNULL(mcustoms_office, ''),
        currency_code = IFNULL(mcurrency_code, ''), exchange_rate = fn_entries_num(mexchange_rate), document_type = IFNULL(mdocument_type, ''),
        document_number = IFNULL(mdocument_number, ''), country_code = IFNULL(mcountry_code, ''), container_number = IFNULL(mcontainer_number, ''),
        transport_vessel = IFNULL(mtransport_vessel, ''), declarant_code = IFNULL(mdeclarant_code, ''), manifest_reference = IFNULL(mmanifest_reference, ''),
        arrival_date = fn_entries_date(marrival_date), due_date = fn_entries_date(mdue_date), assessment_no = IFNULL(massessment_number, ''),
        assessment_date = fn_entries_date(massessment_date), date_paid = fn_entries_date(mdate_paid), date_delivered = fn_entries_date(mdate_delivered),
        assessment_status = IFNULL(NULLIF(massessment_status, ''), assessment_status), entry_status = IFNULL(NULLIF(mentrystatus, ''), entry_status)
      WHERE entry_no = mentry AND entry_code = mcode;
    END IF;
    SELECT b.* FROM data_entry_bodies b WHERE b.entry_no = mentry ORDER BY entry_code;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_approve_entry(moperation VARCHAR(255), mentry_number VARCHAR(255), mentry_code VARCHAR(255),
  massessment_number VARCHAR(255), massessment_date VARCHAR(255), musername VARCHAR(255), mdate_paid VARCHAR(255), mdate_delivered VARCHAR(255),
  mwarehouse_code VARCHAR(255), mexpiry_date VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_number);
  DECLARE mcode INT DEFAULT fn_entries_num(mentry_code);
  IF moperation = 'ISSUE_NUMBER' THEN
    UPDATE data_entry_bodies SET assessment_no = IFNULL(massessment_number, ''), assessment_date = fn_entries_date(massessment_date),
      date_paid = fn_entries_date(mdate_paid), date_delivered = fn_entries_date(mdate_delivered), assessment_status = 'APPROVED'
    WHERE entry_no = mentry AND entry_code = mcode;
    UPDATE data_entryheader SET assessed = 'Y', entry_assessed = fn_entries_date(massessment_date), payment_date = fn_entries_date(mdate_paid),
      cargo_delivery = fn_entries_date(mdate_delivered),
      entry_status = IF(EXISTS (SELECT 1 FROM data_entry_bodies WHERE entry_no = mentry AND assessment_status <> 'APPROVED'), entry_status, 'CLOSED')
    WHERE entry_no = mentry;
    CALL sp_entries_audit(mentry, 'APPROVED', musername);
  ELSEIF moperation = 'REOPEN_ENTRY' THEN
    UPDATE data_entry_bodies SET assessment_status = 'UNAPPROVED' WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode);
    UPDATE data_entryheader SET assessed = 'N', entry_status = 'OPEN' WHERE entry_no = mentry;
    CALL sp_entries_audit(mentry, 'REOPENED', musername);
  END IF;
  -- ISSUE_NUMBER lists the bonded lines that get bonding numbers; SELECTION and APPROVE-COSTS list the lines whose costs go to stock.
  SELECT record_number, stock_no, each_less_gst, net_us_each, quantity, bonding_number FROM data_entry_items
  WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode) AND (moperation <> 'ISSUE_NUMBER' OR bond = 'Y') AND moperation <> 'REOPEN_ENTRY';
END //

CREATE OR REPLACE PROCEDURE sp_update_modified_field(moperation VARCHAR(255), mentry_no VARCHAR(255))
BEGIN
  IF moperation = 'MODIFY' THEN UPDATE data_entryheader SET modified = 'N' WHERE entry_no = fn_entries_num(mentry_no); END IF;
  SELECT modified FROM data_entryheader WHERE entry_no = fn_entries_num(mentry_no);
  SELECT entry_code FROM data_entry_bodies WHERE entry_no = fn_entries_num(mentry_no) ORDER BY entry_code;
END //

CREATE OR REPLACE PROCEDURE sp_data_entry_items(moperation_type VARCHAR(255), mentry_type VARCHAR(255), mentry_no VARCHAR(255), mstock_no VARCHAR(255),
  mtariff_number VARCHAR(255), mquantity VARCHAR(255), mdescription TEXT, mgross_weight VARCHAR(255), mnet_weight VARCHAR(255),
  mpackage_code VARCHAR(255), minvoice_amount VARCHAR(255), madditional_charge VARCHAR(255), mdiscount VARCHAR(255), mcurrency_code VARCHAR(255),
  mexchange_rate VARCHAR(255), mregime_code VARCHAR(255), mcpc_code VARCHAR(255), mprocedure_code VARCHAR(255), msuppl_weight VARCHAR(255),
  msuppl_desc VARCHAR(255), mentry_code VARCHAR(255), mentry_group VARCHAR(255), mcountry_code VARCHAR(255), mrpt_unit VARCHAR(255),
  mpreceeding_code VARCHAR(255), minvoice_number VARCHAR(255), minvoice_page VARCHAR(255), mpurchase_order VARCHAR(255),
  mlicense_number VARCHAR(255), mbond VARCHAR(255), mline_number VARCHAR(255), mrecord_number VARCHAR(255), mid_rate VARCHAR(255),
  mgst_rate VARCHAR(255), met_rate VARCHAR(255), mrrd_rate VARCHAR(255), mnatl_status VARCHAR(255), mrrd_unit VARCHAR(255), mrrd_mode VARCHAR(255),
  msuppl_weight_unit VARCHAR(255), mpacking_list VARCHAR(255), mid_rate_exemption VARCHAR(255), mgst_rate_exemption VARCHAR(255),
  met_rate_exemption VARCHAR(255), mrrd_rate_exemption VARCHAR(255), mcalculation_mode VARCHAR(255), msuppl_qty VARCHAR(255),
  mvin_number VARCHAR(255), mvehicle_year VARCHAR(255), mvehicle_make VARCHAR(255), mvehicle_color VARCHAR(255), mvehicle_mileage VARCHAR(255),
  mvehicle_gvw VARCHAR(255), mvehicle_enginecapacity VARCHAR(255), mvehicle_class VARCHAR(255), mvehicle_passengers VARCHAR(255),
  mvehicle_license VARCHAR(255), mbill_of_sale VARCHAR(255), mvehicle_price VARCHAR(255), mvehicle_type VARCHAR(255), mengine_size VARCHAR(255),
  mpackages VARCHAR(255), mrepacking_quantity VARCHAR(255), minvoice_date VARCHAR(255), musername VARCHAR(255), msupplier_code VARCHAR(255),
  mbonding_number VARCHAR(255), mexcise_rate_exemption VARCHAR(255), mexciserate_id VARCHAR(255), mrrdrate_id VARCHAR(255),
  mcif_value VARCHAR(255), mimptduty VARCHAR(255), mgst VARCHAR(255), mrrd VARCHAR(255), met VARCHAR(255), mfreight VARCHAR(255),
  mbz_cost VARCHAR(255), mlandcost VARCHAR(255), mtransfer VARCHAR(255), mexcise_mode VARCHAR(255), mexcise_divisor VARCHAR(255),
  mexcise_rate VARCHAR(255), msupplier_fob VARCHAR(255), mconsolidator_id VARCHAR(255), mupc VARCHAR(255), msocial_fee_code VARCHAR(255),
  madmin_fee_code VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_no);
  DECLARE mrecord INT DEFAULT fn_entries_num(mrecord_number);
  IF moperation_type = 'REMOVE' THEN
    INSERT INTO data_entry_items_deleted SELECT * FROM data_entry_items WHERE record_number = mrecord AND entry_no = mentry;
    DELETE FROM data_entry_items WHERE record_number = mrecord AND entry_no = mentry;
  ELSE
    IF moperation_type = 'ADDITION' THEN
      IF TRIM(IFNULL(mtariff_number, '')) = '' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'A tariff number is required.'; END IF;
      INSERT INTO data_entry_items (entry_no, line_number, created_by)
        SELECT mentry, IFNULL(MAX(line_number), 0) + 1, LEFT(IFNULL(musername, ''), 15) FROM data_entry_items WHERE entry_no = mentry;
      SET mrecord = LAST_INSERT_ID();
    ELSEIF moperation_type <> 'MODIFY' THEN
      SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Unknown operation for sp_data_entry_items.';
    END IF;
    UPDATE data_entry_items SET stock_no = IFNULL(mstock_no, ''), tariff_no = IFNULL(mtariff_number, ''), quantity = fn_entries_num(mquantity),
      description = LEFT(IFNULL(mdescription, ''), 400), gross_weight = fn_entries_num(mgross_weight), net_weight = fn_entries_num(mnet_weight),
      package_code = IFNULL(mpackage_code, ''), invoice_amount = fn_entries_num(minvoice_amount), additional_charge = fn_entries_num(madditional_charge),
      discount = fn_entries_num(mdiscount), currency_code = IFNULL(mcurrency_code, ''),
      exchange_rate = IF(fn_entries_num(mexchange_rate) = 0, 1, fn_entries_num(mexchange_rate)), regime_code = IFNULL(mregime_code, ''),
      cpc_code = IFNULL(mcpc_code, ''), procedure_code = IFNULL(mprocedure_code, ''), suppl_weight = fn_entries_num(msuppl_weight),
      suppl_desc = LEFT(IFNULL(msuppl_desc, ''), 15), entry_code = IF(fn_entries_num(mentry_code) < 1, 1, fn_entries_num(mentry_code)),
      entry_group = fn_entries_num(mentry_group), country_code = IFNULL(mcountry_code, ''), rpt_unit = IFNULL(mrpt_unit, ''),
      preceeding_code = IFNULL(mpreceeding_code, ''), invoice_number = IFNULL(minvoice_number, ''), invoice_page = fn_entries_num(minvoice_page),
      purchase_order = IFNULL(mpurchase_order, ''), license_number = IFNULL(mlicense_number, ''), bond = IFNULL(NULLIF(mbond, ''), 'N'),
      id_rate = fn_entries_num(mid_rate), gst_rate = fn_entries_num(mgst_rate), et_rate = fn_entries_num(met_rate), rrd_rate = fn_entries_num(mrrd_rate),
      natl_status = IFNULL(mnatl_status, ''), rrd_unit = fn_entries_num(mrrd_unit), rrd_mode = IFNULL(NULLIF(mrrd_mode, ''), 'P'),
      suppl_weight_unit = IFNULL(msuppl_weight_unit, ''), packing_list = fn_entries_num(mpacking_list),
      id_rate_exemption = fn_entries_num(mid_rate_exemption), gst_rate_exemption = fn_entries_num(mgst_rate_exemption),
      et_rate_exemption = fn_entries_num(met_rate_exemption), rrd_rate_exemption = fn_entries_num(mrrd_rate_exemption),
      calculation_mode = IFNULL(NULLIF(mcalculation_mode, ''), 'P'), suppl_qty = fn_entries_num(msuppl_qty),
      vin_number = NULLIF(TRIM(IFNULL(mvin_number, '')), ''), vehicle_year = LEFT(IFNULL(mvehicle_year, ''), 4), vehicle_make = IFNULL(mvehicle_make, ''),
      vehicle_color = IFNULL(mvehicle_color, ''), vehicle_mileage = LEFT(IFNULL(mvehicle_mileage, ''), 10), vehicle_gvw = fn_entries_num(mvehicle_gvw),
      vehicle_enginecapacity = IFNULL(mvehicle_enginecapacity, ''), vehicle_class = IFNULL(mvehicle_class, ''),
      vehicle_passengers = fn_entries_num(mvehicle_passengers), vehicle_license = IFNULL(mvehicle_license, ''), bill_of_sale = IFNULL(mbill_of_sale, ''),
      vehicle_price = fn_entries_num(mvehicle_price), vehicle_type = IFNULL(mvehicle_type, ''), engine_size = IFNULL(mengine_size, ''),
      packages = fn_entries_num(mpackages), stock_quantity = fn_entries_num(mrepacking_quantity), invoice_date = fn_entries_date(minvoice_date),
      supplier_code = IFNULL(msupplier_code, ''), bonding_number = fn_entries_num(mbonding_number),
      excise_rate_exemption = fn_entries_num(mexcise_rate_exemption), exciserate_id = fn_entries_num(mexciserate_id),
      rrdrate_id = fn_entries_num(mrrdrate_id), cif_value = IF(fn_entries_num(mcif_value) > 0, fn_entries_num(mcif_value), cif_value),
      freight = IF(fn_entries_num(mfreight) > 0, fn_entries_num(mfreight), freight), local_cost = fn_entries_num(mlandcost),
      excise_mode = IFNULL(NULLIF(mexcise_mode, ''), 'P'), excise_divisor = IF(fn_entries_num(mexcise_divisor) = 0, 1, fn_entries_num(mexcise_divisor)),
      excise_rate = fn_entries_num(mexcise_rate), supplier_fob = fn_entries_num(msupplier_fob), consolidator_id = fn_entries_num(mconsolidator_id),
      upc_code = IFNULL(mupc, ''), social_fee_code = IFNULL(msocial_fee_code, ''), admin_fee_code = IFNULL(madmin_fee_code, '')
    WHERE record_number = mrecord AND entry_no = mentry;
  END IF;
  UPDATE data_entryheader SET modified = 'Y', line_count = (SELECT COUNT(*) FROM data_entry_items WHERE entry_no = mentry) WHERE entry_no = mentry;
  SELECT * FROM view_entry_item_details WHERE record_number = mrecord;
END //

CREATE OR REPLACE PROCEDURE sp_data_entry_items_loader(moperation VARCHAR(255), mentry_no VARCHAR(255), mrecord VARCHAR(255),
  minvoice_number VARCHAR(255), madditional_ratio VARCHAR(255), mentry_code VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_no);
  CASE moperation
  WHEN 'RECORD' THEN
    SELECT * FROM view_entry_item_details WHERE record_number = fn_entries_num(mrecord);
    SELECT r.tariff_no, r.agreement_code, r.description, r.id_rate, r.gst_rate, r.et_rate, r.rpt_unit, r.calculation_mode, r.tax_status
      FROM view_tax_rates r JOIN data_entry_items i ON i.tariff_no = r.tariff_no WHERE i.record_number = fn_entries_num(mrecord);
  WHEN 'INVOICE' THEN
    SELECT * FROM view_entry_item_details WHERE entry_no = mentry AND invoice_number = minvoice_number ORDER BY line_number;
    SELECT IFNULL(SUM(line_fob), 0) AS total_fob FROM view_entry_item_details WHERE entry_no = mentry AND invoice_number = minvoice_number;
    SELECT IFNULL(SUM(line_fob), 0) AS total_fob FROM view_entry_item_details WHERE entry_no = mentry;
  WHEN 'RATIO_RESET' THEN
    UPDATE data_entry_items SET additional_charge = 0, discount = 0 WHERE entry_no = mentry AND invoice_number = minvoice_number;
    UPDATE data_entryheader SET modified = 'Y' WHERE entry_no = mentry;
  WHEN 'UNLOCK' THEN
    UPDATE data_entryheader SET used_by = '' WHERE entry_no = mentry;
  WHEN 'SUMMARIZE' THEN
    SELECT entry_no, entry_code, entry_group, tariff_no, MIN(description) AS description, SUM(quantity) AS quantity, SUM(packages) AS packages,
      SUM(gross_weight) AS gross_weight, SUM(net_weight) AS net_weight, SUM(line_fob) AS invoice_amount, SUM(cif_value) AS cif_value,
      SUM(IFNULL(id_taxes, 0)) AS id_taxes, SUM(IFNULL(gst_taxes, 0)) AS gst_taxes, SUM(IFNULL(et_taxes, 0)) AS et_taxes,
      SUM(IFNULL(rrd_taxes, 0)) AS rrd_taxes, SUM(IFNULL(excise_taxes, 0)) AS excise_taxes
    FROM view_entry_item_details WHERE entry_no = mentry GROUP BY entry_no, entry_code, entry_group, tariff_no ORDER BY entry_code, entry_group;
  WHEN 'DISPLAY_AUDIT' THEN
    SELECT *, 'DELETED' AS operation, 'N' AS selected FROM data_entry_items_deleted WHERE entry_no = mentry ORDER BY line_number;
  WHEN 'EXPORT_ITEMS' THEN
    -- Export to POS: each line's stock, quantity and costs, none NULL (FrmMain.ExportApprovalAndRates.vb copies each into a String)
    SELECT l.stock_no, l.upc_code, l.description, l.quantity, l.units_per_pack AS stock_quantity, l.cif_value,
      l.duty_paid + l.gst_paid + l.added_cost AS shipment_cost, ROUND((l.duty_paid + l.gst_paid + l.added_cost) / IF(l.quantity = 0, 1, l.quantity), 4) AS unit_cost
      FROM view_cost_lines l WHERE l.entry_no = mentry ORDER BY l.invoice_number, l.line_number;
  ELSE
    -- SELECTION: the lines of the entry (of one part when mentry_code is given)
    SELECT * FROM view_entry_item_details WHERE entry_no = mentry AND (IFNULL(mentry_code, '') = '' OR entry_code = fn_entries_num(mentry_code))
      ORDER BY line_number;
    SELECT IFNULL(SUM(line_fob), 0) AS total_fob FROM view_entry_item_details WHERE entry_no = mentry;
  END CASE;
END //

CREATE OR REPLACE PROCEDURE sp_get_entry_line(moperation VARCHAR(255), mrecord_number VARCHAR(255), mline_number VARCHAR(255),
  minvoice_number VARCHAR(255), mentry_no VARCHAR(255))
  SELECT a.entry_no, a.entry_line_number, a.fee_amount, a.fee_scope, a.invoice_no FROM view_data_entry_additional a
  WHERE a.entry_no = fn_entries_num(mentry_no) AND a.entry_line_number = fn_entries_num(mrecord_number) //

CREATE OR REPLACE PROCEDURE sp_entry_items_selection(mentry_no VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_no);
  SELECT i.record_number, i.line_number, i.entry_code, i.cif_value, i.quantity, i.suppl_qty, i.calculation_mode,
    i.id_rate, i.id_rate_exemption, i.et_rate, i.et_rate_exemption, i.gst_rate, i.gst_rate_exemption, i.rrd_rate, i.rrd_rate_exemption, i.rrd_mode,
    i.excise_rate, i.excise_rate_exemption, IF(i.excise_mode IN ('%', 'P', ''), 'P', i.excise_mode) AS excise_mode,
    fn_entries_alternate(i.procedure_code) AS apply_alternate,
    IF(IFNULL(g.social_fee, 'N') = 'Y' AND sf.fee_code IS NOT NULL, 'Y', 'N') AS apply_social_fee, i.social_fee_code,
    IFNULL(sf.cif, 'Y') AS social_cif, IFNULL(sf.rate, 0) AS social_rate, IFNULL(sf.unit, 'CIF') AS social_unit,
    IF(IFNULL(g.adminfee, 'N') = 'Y' AND af.fee_code IS NOT NULL, 'Y', 'N') AS apply_admin_fee, i.admin_fee_code,
    IFNULL(af.cif, 'Y') AS admin_cif, IFNULL(af.rate, 0) AS admin_rate, IFNULL(af.unit, 'CIF') AS admin_unit
  FROM data_entry_items i LEFT JOIN cat_regimes g ON g.code = i.regime_code
    LEFT JOIN cat_fees_additional sf ON sf.fee_code = i.social_fee_code LEFT JOIN cat_fees_admin af ON af.fee_code = i.admin_fee_code
  WHERE i.entry_no = mentry ORDER BY i.line_number;
  SELECT h.landing_gst, IFNULL((SELECT SUM(cif_value) FROM data_entry_items WHERE entry_no = mentry), 0) AS total_cif
    FROM data_entryheader h WHERE h.entry_no = mentry;
END //

CREATE OR REPLACE PROCEDURE sp_delete_items(mentry_number VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_number);
  INSERT INTO data_entry_items_deleted SELECT * FROM data_entry_items WHERE entry_no = mentry;
  DELETE FROM data_entry_items WHERE entry_no = mentry;
  DELETE FROM data_entry_summary WHERE entry_no = mentry;
  DELETE FROM data_entry_duties WHERE entry_no = mentry;
  DELETE FROM data_entry_bodies WHERE entry_no = mentry;
  UPDATE data_entryheader SET line_count = 0, modified = 'Y', grouping_mode = 'UNGROUPED' WHERE entry_no = mentry;
END //

CREATE OR REPLACE PROCEDURE sp_reset_entry_invoices(moperation VARCHAR(255), minvoice_number VARCHAR(255), mpurchase_order VARCHAR(255),
  minvoice_date VARCHAR(255), minvoice_page VARCHAR(255), mstarting_line VARCHAR(255), mending_line VARCHAR(255), mentry_no VARCHAR(255),
  msequence VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_no);
  DECLARE mstart INT DEFAULT fn_entries_num(mstarting_line);
  DECLARE mend INT DEFAULT fn_entries_num(mending_line);
  CASE moperation
  WHEN 'INSERTION' THEN UPDATE data_entry_items SET line_number = mstart WHERE entry_no = mentry AND record_number = mend;
  WHEN 'RESEQUENCE' THEN UPDATE data_entry_items SET line_number = line_number + fn_entries_num(msequence) WHERE entry_no = mentry AND record_number = mend;
  WHEN 'UPDATE_INVOICE' THEN
    UPDATE data_entry_items SET invoice_number = minvoice_number, purchase_order = mpurchase_order, invoice_date = fn_entries_date(minvoice_date)
    WHERE entry_no = mentry AND line_number BETWEEN mstart AND mend;
  WHEN 'UPDATE_PAGE' THEN
    UPDATE data_entry_items SET invoice_page = fn_entries_num(minvoice_page) WHERE entry_no = mentry AND line_number BETWEEN mstart AND mend;
  ELSE
    -- TO_LOWER_NUMBER / TO_HIGHER_NUMBER: the lines between the moved line and its new place.
    SELECT line_number, record_number FROM data_entry_items
    WHERE entry_no = mentry AND line_number BETWEEN LEAST(mstart, mend) AND GREATEST(mstart, mend) ORDER BY line_number;
  END CASE;
  IF moperation <> 'TO_LOWER_NUMBER' AND moperation <> 'TO_HIGHER_NUMBER' THEN
    UPDATE data_entryheader SET modified = 'Y' WHERE entry_no = mentry;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_reset_entry_regimes(moperation VARCHAR(255), mentry_number VARCHAR(255), mentry_code VARCHAR(255),
  mregime_code VARCHAR(255), mcpc_code VARCHAR(255), msocial_fee_code VARCHAR(255), madmin_fee_code VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_number);
  IF moperation = 'GROUPS' THEN
    UPDATE data_entry_items SET entry_group = 0, alternate_group = 0 WHERE entry_no = mentry;
    UPDATE data_entryheader SET grouping_mode = 'UNGROUPED' WHERE entry_no = mentry;
  ELSE
    UPDATE data_entry_items SET regime_code = mregime_code, cpc_code = mcpc_code, social_fee_code = IFNULL(msocial_fee_code, ''),
      admin_fee_code = IFNULL(madmin_fee_code, '') WHERE entry_no = mentry AND (fn_entries_num(mentry_code) = 0 OR entry_code = fn_entries_num(mentry_code));
  END IF;
  UPDATE data_entryheader SET modified = 'Y' WHERE entry_no = mentry;
END //

CREATE OR REPLACE PROCEDURE sp_weight_adjuster(mentry_number VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_number);
  SELECT IFNULL(SUM(cif_value), 0) AS cif_value, IFNULL(SUM(gross_weight), 0) AS gross_weight, IFNULL(SUM(net_weight), 0) AS net_weight,
    COUNT(*) AS line_count FROM data_entry_items WHERE entry_no = mentry;                                                  -- T0
  SELECT entry_code, COUNT(*) AS line_count, SUM(gross_weight) AS gross_weight FROM data_entry_items WHERE entry_no = mentry GROUP BY entry_code; -- T1
  SELECT entry_group, SUM(gross_weight) AS gross_weight FROM data_entry_items WHERE entry_no = mentry GROUP BY entry_group; -- T2
  SELECT DISTINCT i.entry_code, c.regime, c.code, c.description AS cpc_description, IFNULL(g.description, '') AS regime_description, c.bond,
    c.default_social_fee_code, c.default_admin_fee_code, 'N' AS selected
  FROM cat_cpcs c LEFT JOIN cat_regimes g ON g.code = c.regime JOIN (SELECT DISTINCT entry_code FROM data_entry_items WHERE entry_no = mentry) i; -- T3
  SELECT DISTINCT i.entry_code, i.regime_code, IFNULL(g.description, '') AS description, 'N' AS selected
  FROM data_entry_items i LEFT JOIN cat_regimes g ON g.code = i.regime_code WHERE i.entry_no = mentry;                      -- T4
  SELECT entry_code, entry_group, COUNT(*) AS line_count FROM data_entry_items WHERE entry_no = mentry GROUP BY entry_code, entry_group; -- T5
  SELECT record_number, entry_code, stock_no, tariff_no, description, quantity, invoice_amount, gross_weight, net_weight
  FROM data_entry_items WHERE entry_no = mentry ORDER BY line_number;                                                      -- T6
  SELECT total_weight FROM data_entryheader WHERE entry_no = mentry;                                                      -- T7
  SELECT fee_code, description FROM cat_fees_additional;                                                                  -- T8
  SELECT fee_code, description FROM cat_fees_admin;                                                                       -- T9
  SELECT code, description FROM cat_countries ORDER BY description;                                                       -- T10
END //

CREATE OR REPLACE PROCEDURE sp_calculate_weight(mentry_number VARCHAR(255))
  SELECT IFNULL(SUM(gross_weight), 0) AS gross_weight, IFNULL(SUM(net_weight), 0) AS net_weight, MAX(record_number) AS last_record
  FROM data_entry_items WHERE entry_no = fn_entries_num(mentry_number) //

CREATE OR REPLACE PROCEDURE sp_calculate_item_count(mentry_number VARCHAR(255), mentry_code VARCHAR(255))
  UPDATE data_entry_bodies b SET b.items_count = (SELECT COUNT(*) FROM data_entry_summary s WHERE s.entry_no = b.entry_no AND s.entry_code = b.entry_code),
    b.page_count = CEIL(b.items_count / 3)
  WHERE b.entry_no = fn_entries_num(mentry_number) AND b.entry_code = fn_entries_num(mentry_code) //

CREATE OR REPLACE PROCEDURE sp_calculate_additional_charges(mentry VARCHAR(255), minvoice VARCHAR(255))
  SELECT IFNULL(SUM(additional_charge), 0) AS additional, MAX(record_number) AS last_record FROM data_entry_items
  WHERE entry_no = fn_entries_num(mentry) AND invoice_number = minvoice //

CREATE OR REPLACE PROCEDURE sp_calculate_discount(mentry VARCHAR(255), minvoice VARCHAR(255))
  SELECT IFNULL(SUM(discount), 0) AS discount, MAX(record_number) AS last_record FROM data_entry_items
  WHERE entry_no = fn_entries_num(mentry) AND invoice_number = minvoice //

-- Stores the charges, their rates and the ratios utilities.calculate_ratio worked out on the header.
CREATE OR REPLACE PROCEDURE sp_calculate_ratio(moperation VARCHAR(255), mfreight VARCHAR(255), mfrt_xch_currency VARCHAR(255), mfrt_xch_rate VARCHAR(255),
  minsurance VARCHAR(255), minsurance_xch_currency VARCHAR(255), minsurance_xch_rate VARCHAR(255), mdrayage VARCHAR(255),
  mdrayage_xch_currency VARCHAR(255), mdrayage_xch_rate VARCHAR(255), mother_charges VARCHAR(255), mother_xch_currency VARCHAR(255),
  mother_xch_rate VARCHAR(255), mlanding_charges VARCHAR(255), mlanding_xch_currency VARCHAR(255), mlanding_xch_rate VARCHAR(255),
  mtotal_fob VARCHAR(255), mfreight_ratio VARCHAR(255), mbz_ratio VARCHAR(255), mdefault_currency VARCHAR(255), minsurance_ratio VARCHAR(255),
  mdrayage_ratio VARCHAR(255), mother_ratio VARCHAR(255), mdefault_currency_xch_rate VARCHAR(255), mentry_no VARCHAR(255))
BEGIN
  UPDATE data_entryheader SET freight = fn_entries_num(mfreight), frt_xch_currency = IFNULL(mfrt_xch_currency, ''), frt_xch_rate = fn_entries_num(mfrt_xch_rate),
    insurance = fn_entries_num(minsurance), ins_xch_currency = IFNULL(minsurance_xch_currency, ''), ins_xch_rate = fn_entries_num(minsurance_xch_rate),
    drayage = fn_entries_num(mdrayage), dra_xch_currency = IFNULL(mdrayage_xch_currency, ''), dra_xch_rate = fn_entries_num(mdrayage_xch_rate),
    other_charges = fn_entries_num(mother_charges), oth_xch_currency = IFNULL(mother_xch_currency, ''), oth_xch_rate = fn_entries_num(mother_xch_rate),
    landing_charge = fn_entries_num(mlanding_charges), lan_xch_currency = IFNULL(mlanding_xch_currency, ''), lan_xch_rate = fn_entries_num(mlanding_xch_rate),
    total_fob = fn_entries_num(mtotal_fob), freight_ratio = fn_entries_num(mfreight_ratio), entry_ratio = fn_entries_num(mbz_ratio),
    bz_ratio = fn_entries_num(mbz_ratio), default_currency = IFNULL(NULLIF(mdefault_currency, ''), default_currency),
    insurance_ratio = fn_entries_num(minsurance_ratio), drayage_ratio = fn_entries_num(mdrayage_ratio), other_ratio = fn_entries_num(mother_ratio),
    fob_xch_rate = fn_entries_num(mdefault_currency_xch_rate)
  WHERE entry_no = fn_entries_num(mentry_no);
  SELECT bz_ratio, freight_ratio FROM data_entryheader WHERE entry_no = fn_entries_num(mentry_no);
END //

-- Each line's CIF is its FOB (invoice amount + additional - discount, entry currency) times the BZ ratio; its freight,
-- insurance, drayage and other charges are its FOB in local money times that charge's ratio (utilities.calculate_ratio).
-- PURCHASES (FormPurchaseOrders): mentry_number is the order, each order line's CIF its quantity times price times the BZ ratio.
CREATE OR REPLACE PROCEDURE sp_update_cif_value(mbz_ratio VARCHAR(255), mfreight_ratio VARCHAR(255), minsurance_ratio VARCHAR(255),
  mdrayage_ratio VARCHAR(255), mother_ratio VARCHAR(255), mentry_number VARCHAR(255), mdocument_type VARCHAR(255))
BEGIN
  UPDATE data_purchase_orders_items SET cif_value = ROUND(quantity * price * fn_entries_num(mbz_ratio), 2)
  WHERE order_number = fn_entries_num(mentry_number) AND mdocument_type = 'PURCHASES';
  UPDATE data_entry_items i JOIN data_entryheader h ON h.entry_no = i.entry_no
  SET i.cif_value = ROUND((i.invoice_amount + i.additional_charge - i.discount) * fn_entries_num(mbz_ratio), 2),
    i.freight = ROUND((i.invoice_amount + i.additional_charge - i.discount) * h.fob_xch_rate * fn_entries_num(mfreight_ratio), 2),
    i.insurance = ROUND((i.invoice_amount + i.additional_charge - i.discount) * h.fob_xch_rate * fn_entries_num(minsurance_ratio), 2),
    i.drayage = ROUND((i.invoice_amount + i.additional_charge - i.discount) * h.fob_xch_rate * fn_entries_num(mdrayage_ratio), 2),
    i.other = ROUND((i.invoice_amount + i.additional_charge - i.discount) * h.fob_xch_rate * fn_entries_num(mother_ratio), 2)
  WHERE i.entry_no = fn_entries_num(mentry_number) AND IFNULL(mdocument_type, 'ENTRY') <> 'PURCHASES';
END //

CREATE OR REPLACE PROCEDURE sp_entry_ratio(moperation VARCHAR(255), mentry_no VARCHAR(255), minvoice_number VARCHAR(255))
  SELECT entry_no, invoice_number, SUM(invoice_amount) AS invoice_amount, SUM(gross_weight) AS gross_weight, SUM(net_weight) AS net_weight,
    SUM(additional_charge) AS additional_charge, SUM(discount) AS discount, SUM(freight) AS freight, 'N' AS selected
  FROM data_entry_items WHERE entry_no = fn_entries_num(mentry_no) AND (moperation <> 'INVOICES' OR invoice_number = minvoice_number)
  GROUP BY entry_no, invoice_number ORDER BY invoice_number //

-- The duties of one line, one row per duty type (0 import, 1 environmental, 2 excise, 3 sales tax, 4 revenue replacement),
-- full_taxes worked out as utilities.calculate_customs_duties does.
CREATE OR REPLACE PROCEDURE sp_entry_line_taxes(mentry_number VARCHAR(255), mrecord_number VARCHAR(255), mdocument_type VARCHAR(255))
BEGIN
  DECLARE mid, met, mex, mrrd, mgst, mbase DECIMAL(24,8) DEFAULT 0;
  DECLARE malt VARCHAR(5);
  IF mdocument_type = 'PURCHASES' THEN
    -- an order line (mentry_number the order, mrecord_number its line_no): import_duty, et, gst are its rates, rrd its rrdrate_id;
    -- the same rules with the quantity as supplementary units and sales tax on CIF plus every duty; the taxes are kept on the line
    SELECT IF(IFNULL(t.calculation_mode, 'P') = 'P', p.cif_value * p.import_duty / 100, p.quantity * p.import_duty), p.cif_value * p.et / 100,
      IF(IFNULL(e.ex_symbol, '%') IN ('%', 'P', ''), p.cif_value * IFNULL(e.ex_rate, 0) / 100, p.quantity * IFNULL(e.ex_rate, 0))
      INTO mid, met, mex FROM data_purchase_orders_items p LEFT JOIN cat_tariff_book t ON t.tariff_no = p.tariff_no
      LEFT JOIN cat_excise_rates e ON e.exciserate_id = p.exciserate_id WHERE p.line_no = fn_entries_num(mrecord_number);
    SELECT IF(IFNULL(r.rrd_mode, 'P') = 'P', (p.cif_value + mid) * IFNULL(r.rrd_rate, 0) / 100, p.quantity * IFNULL(r.rrd_rate, 0)),
      p.cif_value + mid + met + mex, p.gst INTO mrrd, mbase, mgst
      FROM data_purchase_orders_items p LEFT JOIN cat_rrd_rates r ON r.rrdrate_id = p.rrd WHERE p.line_no = fn_entries_num(mrecord_number);
    SET mgst = (mbase + mrrd) * mgst / 100;
    UPDATE data_purchase_orders_items SET id_taxes = ROUND(mid, 2), et_taxes = ROUND(met, 2), excise_taxes = ROUND(mex, 2), gst_taxes = ROUND(mgst, 2),
      rrd_taxes = ROUND(mrrd, 2) WHERE line_no = fn_entries_num(mrecord_number) AND order_number = fn_entries_num(mentry_number);
    SELECT p.line_no AS record_number, 1 AS entry_code, p.tariff_no, o.regime_code, '' AS cpc_code, '' AS procedure_code, p.agreement_code AS natl_status,
      IFNULL(t.calculation_mode, 'P') AS calculation_mode, p.cif_value, 0 AS freight, IFNULL(t.rpt_unit, '') AS rpt_unit, p.quantity AS suppl_qty,
      IFNULL(r.rrd_mode, 'P') AS rrd_mode, IFNULL(r.rrd_units, 0) AS rrd_units, d.duty_type,
      CASE d.duty_type WHEN 0 THEN p.import_duty WHEN 1 THEN p.et WHEN 2 THEN IFNULL(e.ex_rate, 0) WHEN 3 THEN p.gst ELSE IFNULL(r.rrd_rate, 0) END AS tax_rate,
      0 AS id_rate_exemption, CASE d.duty_type WHEN 0 THEN p.id_taxes WHEN 1 THEN p.et_taxes WHEN 2 THEN p.excise_taxes WHEN 3 THEN p.gst_taxes
      ELSE p.rrd_taxes END AS full_taxes
    FROM data_purchase_orders_items p JOIN data_purchase_orders o ON o.order_number = p.order_number
      LEFT JOIN cat_tariff_book t ON t.tariff_no = p.tariff_no LEFT JOIN cat_excise_rates e ON e.exciserate_id = p.exciserate_id
      LEFT JOIN cat_rrd_rates r ON r.rrdrate_id = p.rrd
      JOIN (SELECT 0 AS duty_type UNION ALL SELECT 1 UNION ALL SELECT 2 UNION ALL SELECT 3 UNION ALL SELECT 4) d
    WHERE p.line_no = fn_entries_num(mrecord_number) AND p.order_number = fn_entries_num(mentry_number) ORDER BY d.duty_type;
  ELSE
  SELECT IF(calculation_mode = 'P', cif_value * id_rate / 100, suppl_qty * id_rate), cif_value * et_rate / 100,
    IF(excise_mode IN ('%', 'P', ''), cif_value * excise_rate / 100, suppl_qty * excise_rate), fn_entries_alternate(procedure_code)
    INTO mid, met, mex, malt FROM data_entry_items WHERE record_number = fn_entries_num(mrecord_number);
  SELECT IF(rrd_mode = 'P', (cif_value + mid) * rrd_rate / 100, suppl_qty * rrd_rate),
    cif_value + CASE malt WHEN 'B' THEN 0 WHEN 'C' THEN mid WHEN 'D' THEN met ELSE 0 END
    INTO mrrd, mbase FROM data_entry_items WHERE record_number = fn_entries_num(mrecord_number);
  SET mbase = CASE malt WHEN 'A' THEN mbase + mid + met + mex + mrrd WHEN 'E' THEN mbase + mrrd WHEN 'F' THEN mbase + mid + met
    WHEN 'G' THEN mbase + mid + mex WHEN 'H' THEN mbase + mid + mex + mrrd WHEN 'I' THEN mbase + mid + 2 * mex + mrrd
    WHEN 'Y' THEN mbase WHEN 'B' THEN mbase WHEN 'C' THEN mbase WHEN 'D' THEN mbase ELSE 0 END;
  SELECT IF(gst_rate > 0, mbase * gst_rate / 100, 0) INTO mgst FROM data_entry_items WHERE record_number = fn_entries_num(mrecord_number);
  SELECT i.record_number, i.entry_code, i.tariff_no, i.regime_code, i.cpc_code, i.procedure_code, i.natl_status, i.calculation_mode, i.cif_value,
    i.freight, i.rpt_unit, i.suppl_qty, i.rrd_mode, i.rrd_unit AS rrd_units, d.duty_type,
    CASE d.duty_type WHEN 0 THEN i.id_rate WHEN 1 THEN i.et_rate WHEN 2 THEN i.excise_rate WHEN 3 THEN i.gst_rate ELSE i.rrd_rate END AS tax_rate,
    CASE d.duty_type WHEN 0 THEN i.id_rate_exemption WHEN 1 THEN i.et_rate_exemption WHEN 2 THEN i.excise_rate_exemption
      WHEN 3 THEN i.gst_rate_exemption ELSE i.rrd_rate_exemption END AS id_rate_exemption,
    ROUND(CASE d.duty_type WHEN 0 THEN mid WHEN 1 THEN met WHEN 2 THEN mex WHEN 3 THEN mgst ELSE mrrd END, 2) AS full_taxes
  FROM data_entry_items i JOIN (SELECT 0 AS duty_type UNION ALL SELECT 1 UNION ALL SELECT 2 UNION ALL SELECT 3 UNION ALL SELECT 4) d
  WHERE i.record_number = fn_entries_num(mrecord_number) AND i.entry_no = fn_entries_num(mentry_number) ORDER BY d.duty_type;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_data_entry_duties(mentry_no VARCHAR(255), mline_no VARCHAR(255), mtax_code VARCHAR(255), mtax_percentage VARCHAR(255),
  mexemption_rate VARCHAR(255), mcalculation_mode VARCHAR(255), mcalculation_unit VARCHAR(255), mtaxes VARCHAR(255), mdocument_type VARCHAR(255),
  moriginal_taxes VARCHAR(255), mentry_code VARCHAR(255))
BEGIN
  DELETE FROM data_entry_duties WHERE entry_no = fn_entries_num(mentry_no) AND line_number = fn_entries_num(mline_no)
    AND tax_code = fn_entries_num(mtax_code) AND document_type = IFNULL(mdocument_type, 'ENTRY');
  INSERT INTO data_entry_duties (entry_no, entry_code, line_number, tax_code, tax_percentage, exemption_rate, calculation_mode, calculation_unit,
    taxes, original_taxes, document_type)
  VALUES (fn_entries_num(mentry_no), IF(fn_entries_num(mentry_code) < 1, 1, fn_entries_num(mentry_code)), fn_entries_num(mline_no),
    fn_entries_num(mtax_code), fn_entries_num(mtax_percentage), fn_entries_num(mexemption_rate), IFNULL(mcalculation_mode, 'P'),
    IFNULL(mcalculation_unit, '0'), fn_entries_num(mtaxes), fn_entries_num(moriginal_taxes), IFNULL(mdocument_type, 'ENTRY'));
END //

-- The sales tax already paid on the landing charge: the landing charge in local money at the lines' CIF-weighted sales-tax
-- rate; each line carries its CIF share of it (utilities.calculate_gst_landing).
CREATE OR REPLACE PROCEDURE sp_calculate_landing_gst(mentry_number VARCHAR(255), mgst_rate VARCHAR(255), mxch_rate VARCHAR(255), mcurrency VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_number);
  DECLARE mcif, mrate DECIMAL(24,8) DEFAULT 0;
  SELECT IFNULL(SUM(cif_value), 0), IFNULL(SUM(cif_value * gst_rate) / NULLIF(SUM(cif_value), 0), 0) INTO mcif, mrate
    FROM data_entry_items WHERE entry_no = mentry;
  UPDATE data_entryheader SET landing_gst = ROUND(landing_charge * IF(fn_entries_num(mxch_rate) = 0, lan_xch_rate, fn_entries_num(mxch_rate)) * mrate / 100, 2),
    lan_xch_currency = IFNULL(NULLIF(mcurrency, ''), lan_xch_currency) WHERE entry_no = mentry;
  UPDATE data_entry_items i JOIN data_entryheader h ON h.entry_no = i.entry_no
    SET i.gst_lc = IF(mcif > 0, ROUND(i.cif_value * h.landing_gst / mcif, 2), 0) WHERE i.entry_no = mentry;
END //

CREATE OR REPLACE PROCEDURE sp_entry_verify_rates(moperation VARCHAR(255), mentry_no VARCHAR(255), mrecord_number VARCHAR(255), mid_rate VARCHAR(255),
  met_rate VARCHAR(255), mgst_rate VARCHAR(255), mrrdrate_id VARCHAR(255), mexciserate_id VARCHAR(255), mtariff_no VARCHAR(255),
  mrrd_mode VARCHAR(255), mcurrency_code VARCHAR(255), mexchange_rate VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_no);
  IF moperation = 'UPDATE_RATES' THEN
    UPDATE data_entry_items i LEFT JOIN cat_rrd_rates r ON r.rrdrate_id = fn_entries_num(mrrdrate_id)
      LEFT JOIN cat_excise_rates e ON e.exciserate_id = fn_entries_num(mexciserate_id)
    SET i.id_rate = fn_entries_num(mid_rate), i.et_rate = fn_entries_num(met_rate), i.gst_rate = fn_entries_num(mgst_rate),
      i.rrdrate_id = fn_entries_num(mrrdrate_id), i.rrd_rate = IFNULL(r.rrd_rate, 0), i.rrd_mode = IFNULL(NULLIF(mrrd_mode, ''), IFNULL(r.rrd_mode, 'P')),
      i.exciserate_id = fn_entries_num(mexciserate_id), i.excise_rate = IFNULL(e.ex_rate, 0), i.excise_divisor = IFNULL(e.excise_divisor, 1),
      i.tariff_no = IFNULL(NULLIF(mtariff_no, ''), i.tariff_no)
    WHERE i.entry_no = mentry AND i.record_number = fn_entries_num(mrecord_number);
    UPDATE data_entryheader SET modified = 'Y' WHERE entry_no = mentry;
  ELSEIF moperation = 'UPDATE_EXCHANGE' THEN
    UPDATE data_entry_items SET exchange_rate = fn_entries_num(mexchange_rate) WHERE entry_no = mentry AND currency_code = mcurrency_code;
    UPDATE data_entryheader SET modified = 'Y' WHERE entry_no = mentry;
  ELSE
    -- COMPARE_RATES: T0 the lines whose rates differ from the tariff's rates for their agreement (changed_ / cat_ the tariff's,
    -- the line's own where the tariff has none), by group, with the flags FormErrorChecker sets; T1 the currencies.
    SELECT i.record_number, i.entry_no, i.line_number, i.entry_group, i.stock_no, i.description, i.tariff_no, IFNULL(r.tariff_no, '') AS classified_as,
      i.natl_status, i.natl_status AS agreement_code, i.id_rate, IFNULL(r.id_rate, i.id_rate) AS changed_id_rate, IFNULL(r.id_rate, i.id_rate) AS cat_id_rate,
      i.et_rate, IFNULL(r.et_rate, i.et_rate) AS changed_et_rate, IFNULL(r.et_rate, i.et_rate) AS cat_et_rate,
      i.gst_rate, IFNULL(r.gst_rate, i.gst_rate) AS changed_gst_rate, IFNULL(r.gst_rate, i.gst_rate) AS cat_gst_rate,
      i.rrdrate_id, IFNULL(r.rrdrate_id, i.rrdrate_id) AS changed_rrd_rate, IFNULL(r.rrdrate_id, i.rrdrate_id) AS cat_rrdrate_id,
      i.exciserate_id, IFNULL(r.exciserate_id, i.exciserate_id) AS changed_excise_rate, IFNULL(r.exciserate_id, i.exciserate_id) AS cat_excise_rate,
      i.rrd_mode, i.rrd_mode AS rrd_base_mode, IFNULL(r.rrd_mode, i.rrd_mode) AS changed_rrd_mode, IFNULL(r.rrd_mode, i.rrd_mode) AS cat_rrd_mode,
      i.calculation_mode, IFNULL(r.calculation_mode, i.calculation_mode) AS changed_calculation_mode, i.excise_mode AS ex_base_mode,
      i.currency_code, i.exchange_rate, IFNULL(c.exchange_rate, 0) AS current_exchange_rate, i.package_code, i.suppl_desc, i.suppl_qty,
      i.country_code, i.regime_code, i.cpc_code, i.procedure_code, i.preceeding_code, i.license_number, i.rpt_unit, i.vin_number, i.rrd_unit,
      i.id_rate_exemption AS id_exemption, i.rrd_rate_exemption, i.excise_rate_exemption, i.et_rate_exemption, i.gst_rate_exemption, i.consolidator_id,
      'N' AS invalid_exchange, 'N' AS invalid_package, 'N' AS invalid_desc, 'N' AS invalid_qty
    FROM data_entry_items i LEFT JOIN view_tax_rates r ON r.tariff_no = i.tariff_no AND r.agreement_code = i.natl_status
      LEFT JOIN cat_currencies c ON c.code = i.currency_code
    WHERE i.entry_no = mentry AND (r.tariff_no IS NULL OR i.id_rate <> r.id_rate OR i.gst_rate <> r.gst_rate OR i.et_rate <> r.et_rate
      OR i.rrdrate_id <> r.rrdrate_id OR i.exciserate_id <> r.exciserate_id OR i.exchange_rate <> IFNULL(c.exchange_rate, i.exchange_rate))
    ORDER BY i.entry_group, i.line_number;
    SELECT code, description, exchange_rate FROM cat_currencies ORDER BY code;
  END IF;
END //

-- Grouping (FrmMain.btnsummarize): LINE_NUMBER gives each line its own group; INITIALIZE_ENTRY clears the groups;
-- TARIFF_NUMBER / INVOICE_COUNTRY_CPC list the distinct groups, each numbered by sp_group_updater;
-- INVOICE_SEQUENCE gives the first ungrouped line, sp_group_updater then groups it with the lines that follow it alike.
CREATE OR REPLACE PROCEDURE sp_group_entry(mentry_number VARCHAR(255), mselection_mode VARCHAR(255), mgrouping_mode VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_number);
  IF mselection_mode IN ('INITIALIZE_ENTRY', 'LINE_NUMBER') THEN
    UPDATE data_entry_items SET entry_group = IF(mselection_mode = 'LINE_NUMBER', line_number, 0), alternate_group = 0 WHERE entry_no = mentry;
  END IF;
  UPDATE data_entryheader SET grouping_mode = IFNULL(NULLIF(mgrouping_mode, ''), grouping_mode), modified = 'Y' WHERE entry_no = mentry;
  CASE mselection_mode
  WHEN 'TARIFF_NUMBER' THEN
    SELECT tariff_no, country_code, regime_code, cpc_code, procedure_code, ec_code, license_number, preceeding_code, currency_code, entry_code,
      IFNULL(vin_number, '') AS vin, IFNULL(vin_number, '') AS vin_number, MIN(line_number) AS line_number
    FROM data_entry_items WHERE entry_no = mentry
    GROUP BY tariff_no, country_code, regime_code, cpc_code, procedure_code, ec_code, license_number, preceeding_code, currency_code, entry_code,
      IFNULL(vin_number, '') ORDER BY entry_code, MIN(line_number);
  WHEN 'INVOICE_COUNTRY_CPC' THEN
    SELECT tariff_no, country_code, regime_code, cpc_code, procedure_code, ec_code, license_number, preceeding_code, currency_code, entry_code,
      IFNULL(vin_number, '') AS vin, IFNULL(vin_number, '') AS vin_number, MIN(line_number) AS line_number
    FROM data_entry_items WHERE entry_no = mentry
    GROUP BY country_code, cpc_code, tariff_no, regime_code, procedure_code, ec_code, license_number, preceeding_code, currency_code, entry_code,
      IFNULL(vin_number, '') ORDER BY entry_code, country_code, cpc_code, MIN(line_number);
  WHEN 'INVOICE_SEQUENCE' THEN
    SELECT line_number, entry_code, tariff_no, country_code, regime_code, cpc_code, procedure_code, ec_code, license_number, preceeding_code,
      currency_code, IFNULL(vin_number, '') AS vin, IFNULL(vin_number, '') AS vin_number
    FROM data_entry_items WHERE entry_no = mentry AND entry_group = 0 ORDER BY line_number LIMIT 1;
  ELSE
    SELECT line_number, entry_code, tariff_no, country_code, regime_code, cpc_code, procedure_code, ec_code, license_number, preceeding_code,
      currency_code, IFNULL(vin_number, '') AS vin, IFNULL(vin_number, '') AS vin_number FROM data_entry_items WHERE entry_no = mentry ORDER BY line_number;
  END CASE;
END //

CREATE OR REPLACE PROCEDURE sp_group_updater(moperation VARCHAR(255), mentry_number VARCHAR(255), mtariff_no VARCHAR(255), mcountry_code VARCHAR(255),
  mregime_code VARCHAR(255), mcpc_code VARCHAR(255), mprocedure_code VARCHAR(255), mec_code VARCHAR(255), mlicense_number VARCHAR(255),
  mpreceeding_code VARCHAR(255), mcurrency_code VARCHAR(255), mgroup_number VARCHAR(255), mline_number VARCHAR(255), mentry_code VARCHAR(255),
  mvin_number VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_number);
  DECLARE mline INT DEFAULT fn_entries_num(mline_number);
  DECLARE mlimit INT;
  IF moperation = 'INVOICE_SEQUENCE' THEN
    -- the line and the lines after it up to the first one that differs in tariff, codes or currency (or carries a VIN)
    SELECT tariff_no, country_code, regime_code, cpc_code, procedure_code, ec_code, license_number, preceeding_code, currency_code, IFNULL(vin_number, '')
      INTO mtariff_no, mcountry_code, mregime_code, mcpc_code, mprocedure_code, mec_code, mlicense_number, mpreceeding_code, mcurrency_code, mvin_number
      FROM data_entry_items WHERE entry_no = mentry AND line_number = mline LIMIT 1;
    SELECT IFNULL(MIN(line_number), 2147483647) INTO mlimit FROM data_entry_items
    WHERE entry_no = mentry AND line_number > mline AND (tariff_no <> mtariff_no OR country_code <> mcountry_code OR regime_code <> mregime_code
      OR cpc_code <> mcpc_code OR procedure_code <> mprocedure_code OR ec_code <> mec_code OR license_number <> mlicense_number
      OR preceeding_code <> mpreceeding_code OR currency_code <> mcurrency_code OR entry_code <> fn_entries_num(mentry_code)
      OR vin_number IS NOT NULL OR mvin_number <> '');
    UPDATE data_entry_items SET entry_group = fn_entries_num(mgroup_number)
    WHERE entry_no = mentry AND entry_group = 0 AND line_number >= mline AND line_number < mlimit;
  ELSEIF moperation = 'LINE_NUMBER' THEN
    UPDATE data_entry_items SET entry_group = fn_entries_num(mgroup_number) WHERE entry_no = mentry AND line_number = mline;
  ELSE
    UPDATE data_entry_items SET entry_group = fn_entries_num(mgroup_number)
    WHERE entry_no = mentry AND tariff_no = mtariff_no AND country_code = mcountry_code AND regime_code = mregime_code AND cpc_code = mcpc_code
      AND procedure_code = mprocedure_code AND ec_code = mec_code AND license_number = mlicense_number AND preceeding_code = mpreceeding_code
      AND currency_code = mcurrency_code AND entry_code = fn_entries_num(mentry_code) AND IFNULL(vin_number, '') = IFNULL(mvin_number, '');
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_summary_control(mentry_no VARCHAR(255), moperation_type VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_no);
  CASE moperation_type
  WHEN 'DELETE ALL' THEN
    DELETE FROM data_entry_bodies WHERE entry_no = mentry;
    DELETE FROM data_entry_summary WHERE entry_no = mentry;
    DELETE FROM data_entry_duties WHERE entry_no = mentry AND document_type = 'ENTRY';
  WHEN 'BUILD_SUMMARY' THEN
    DELETE FROM data_entry_summary WHERE entry_no = mentry;
    SELECT * FROM data_entry_summary WHERE entry_no = mentry;
  WHEN 'CHECK_SUMMARY' THEN
    SELECT COUNT(*) AS approved FROM data_entry_bodies WHERE entry_no = mentry AND assessment_status = 'APPROVED';
    SELECT DISTINCT i.tariff_no AS code, t.description FROM data_entry_items i JOIN cat_tariff_book t ON t.tariff_no = i.tariff_no
      WHERE i.entry_no = mentry AND t.discontinued = 'Y';
    SELECT DISTINCT i.tariff_no AS code, i.description FROM data_entry_items i LEFT JOIN cat_tariff_book t ON t.tariff_no = i.tariff_no
      WHERE i.entry_no = mentry AND t.tariff_no IS NULL;
    SELECT COUNT(*) AS preceeding_count FROM data_entry_items WHERE entry_no = mentry AND TRIM(preceeding_code) <> '';
    SELECT COUNT(*) AS error_count, MAX(h.grouping_mode) AS grouping_mode FROM data_entry_items i JOIN data_entryheader h ON h.entry_no = i.entry_no
      LEFT JOIN cat_countries c ON c.code = i.country_code WHERE i.entry_no = mentry AND c.code IS NULL;
  WHEN 'INITIALIZE' THEN
    UPDATE data_entry_items SET id_taxes = NULL, gst_taxes = NULL, et_taxes = NULL, rrd_taxes = NULL, excise_taxes = 0, social_fee = NULL,
      admin_fee = NULL, gst_lc = 0 WHERE entry_no = mentry;
    DELETE FROM data_entry_duties WHERE entry_no = mentry AND document_type = 'ENTRY';
    SELECT IFNULL(SUM(invoice_amount + additional_charge - discount), 0) AS totalvalue FROM data_entry_items WHERE entry_no = mentry;
  WHEN 'REFRESH_FOB' THEN
    SELECT IFNULL(SUM(invoice_amount + additional_charge - discount), 0) AS totalvalue FROM data_entry_items WHERE entry_no = mentry;
  ELSE
    -- LOAD: the figures of the summary tab, read by position up to T14.
    SELECT IFNULL(SUM(invoice_amount + additional_charge - discount), 0) AS totalvalue FROM data_entry_items WHERE entry_no = mentry;  -- T0
    SELECT h.freight, h.insurance, h.drayage, h.other_charges, h.landing_charge, h.default_currency, h.frt_xch_currency, h.ins_xch_currency,
      h.dra_xch_currency, h.oth_xch_currency, h.lan_xch_currency, h.fob_xch_rate, h.frt_xch_rate, h.ins_xch_rate, h.dra_xch_rate, h.oth_xch_rate,
      h.lan_xch_rate, h.bz_ratio, h.transaction_type, h.landing_gst FROM data_entryheader h WHERE h.entry_no = mentry;              -- T1
    SELECT h.grouping_mode, IFNULL((SELECT inventory_mode FROM data_entryheader WHERE entry_no = mentry), 'N') AS attach_stock
      FROM data_entryheader h WHERE h.entry_no = mentry;                                                                           -- T2
    SELECT SUM(id_taxes) AS id_taxes, SUM(gst_taxes) AS gst_taxes, SUM(et_taxes) AS et_taxes, SUM(rrd_taxes) AS rrd_taxes,
      SUM(excise_taxes) AS excise_taxes, SUM(total_taxes) AS total_taxes,
      (SELECT COUNT(*) FROM data_entry_items WHERE entry_no = mentry AND TRIM(preceeding_code) <> '') AS preceeding_count
      FROM view_entry_totals WHERE entry_no = mentry;                                                                              -- T3
    SELECT grouping_mode, 0 AS error_count FROM data_entryheader WHERE entry_no = mentry;                                         -- T4
    SELECT * FROM data_entry_summary WHERE entry_no = mentry ORDER BY entry_code, invoice_group;                                   -- T5
    SELECT * FROM data_entry_bodies WHERE entry_no = mentry;                                                                       -- T6
    SELECT * FROM view_entry_totals WHERE entry_no = mentry;                                                                       -- T7
    SELECT * FROM data_entry_duties WHERE entry_no = mentry;                                                                       -- T8
    SELECT * FROM data_entry_attachments WHERE entry_no = mentry;                                                                  -- T9
    SELECT * FROM data_entry_certificates WHERE entry_no = mentry;                                                                 -- T10
    SELECT entry_group, COUNT(*) AS line_count FROM data_entry_items WHERE entry_no = mentry GROUP BY entry_group;                  -- T11
    SELECT entry_code, COUNT(*) AS line_count FROM data_entry_items WHERE entry_no = mentry GROUP BY entry_code;                   -- T12
    SELECT bz_ratio, freight_ratio, insurance_ratio, drayage_ratio, other_ratio FROM data_entryheader WHERE entry_no = mentry;      -- T13
    SELECT entry_no, item_type, insurance, xch_rate, currency, description, local_value FROM view_entry_charges WHERE entry_no = mentry; -- T14
  END CASE;
END //

CREATE OR REPLACE PROCEDURE sp_data_summary(moperation VARCHAR(255), minvoice_group VARCHAR(255), malternate_group VARCHAR(255), mdescription TEXT,
  mlicense_number VARCHAR(255), mpreceeding_code VARCHAR(255), mquantity VARCHAR(255), mpackages VARCHAR(255), mgross_weight VARCHAR(255),
  mnet_weight VARCHAR(255), minvoice_amount VARCHAR(255), mrecord_number VARCHAR(255))
BEGIN
  IF moperation = 'MODIFY' THEN
    UPDATE data_entry_summary SET description = LEFT(IFNULL(mdescription, ''), 400), license_number = IFNULL(mlicense_number, ''),
      preceeding_code = IFNULL(mpreceeding_code, ''), quantity = fn_entries_num(mquantity), packages = fn_entries_num(mpackages),
      gross_weight = fn_entries_num(mgross_weight), net_weight = fn_entries_num(mnet_weight), invoice_amount = fn_entries_num(minvoice_amount)
    WHERE record_number = fn_entries_num(mrecord_number);
  END IF;
  SELECT s.*, IFNULL(t.description, '') AS tariff_description FROM data_entry_summary s LEFT JOIN cat_tariff_book t ON t.tariff_no = s.tariff_no
  WHERE s.record_number = fn_entries_num(mrecord_number);
END //

CREATE OR REPLACE PROCEDURE sp_entry_splits(moperation VARCHAR(255), mentry_no VARCHAR(255), mentry_code VARCHAR(255), mstarting_group VARCHAR(255),
  mending_group VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_no);
  IF moperation = 'MODIFY' THEN
    IF fn_entries_num(mentry_code) < 1 THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'The entry code must be 1 or more.'; END IF;
    UPDATE data_entry_items SET entry_code = fn_entries_num(mentry_code)
    WHERE entry_no = mentry AND entry_group BETWEEN fn_entries_num(mstarting_group) AND fn_entries_num(mending_group);
    UPDATE data_entryheader SET modified = 'Y' WHERE entry_no = mentry;
  END IF;
  SELECT IFNULL(MAX(entry_code), 1) AS entry_code, IFNULL(MIN(entry_group), 0) AS first_group, IFNULL(MAX(entry_group), 0) AS last_group
  FROM data_entry_items WHERE entry_no = mentry;
END //

CREATE OR REPLACE PROCEDURE sp_data_entry_consolidator(moperation VARCHAR(255), mentry_no VARCHAR(255), mentry_code VARCHAR(255),
  mimporter_name VARCHAR(255), mimporter_address VARCHAR(255), mconsolidator_id VARCHAR(255))
BEGIN
  IF moperation = 'MODIFY' THEN
    UPDATE data_entry_bodies SET consignee = IFNULL(mimporter_name, ''), consignee_address = IFNULL(mimporter_address, '')
    WHERE entry_no = fn_entries_num(mentry_no) AND entry_code = fn_entries_num(mentry_code);
  ELSE
    SELECT b.entry_code, IFNULL(m.name, b.consignee) AS importer_name, IFNULL(m.street, b.consignee_address) AS importer_address
    FROM data_entry_bodies b JOIN data_entryheader h ON h.entry_no = b.entry_no LEFT JOIN cat_importers m ON m.code = h.importer_code
    WHERE b.entry_no = fn_entries_num(mentry_no) ORDER BY b.entry_code;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_update_vehicle_information(moperation VARCHAR(255), mvin_number VARCHAR(255), mvehicle_year VARCHAR(255),
  mvehicle_make VARCHAR(255), mvehicle_color VARCHAR(255), mvehicle_mileage VARCHAR(255), mvehicle_gvw VARCHAR(255),
  mvehicle_enginecapacity VARCHAR(255), mvehicle_class VARCHAR(255), mvehicle_passengers VARCHAR(255), mvehicle_license VARCHAR(255),
  mbill_of_sale VARCHAR(255), mvehicle_price VARCHAR(255), mvehicle_type VARCHAR(255), mengine_size VARCHAR(255), mrecord_number VARCHAR(255))
  UPDATE data_entry_summary SET vehicle_year = LEFT(IFNULL(mvehicle_year, ''), 4), vehicle_make = IFNULL(mvehicle_make, ''),
    vehicle_color = IFNULL(mvehicle_color, ''), vehicle_mileage = LEFT(IFNULL(mvehicle_mileage, ''), 10), vehicle_gvw = fn_entries_num(mvehicle_gvw),
    vehicle_enginecapacity = IFNULL(mvehicle_enginecapacity, ''), vehicle_class = IFNULL(mvehicle_class, ''),
    vehicle_passengers = fn_entries_num(mvehicle_passengers), vehicle_license = IFNULL(mvehicle_license, ''), bill_of_sale = IFNULL(mbill_of_sale, ''),
    vehicle_price = fn_entries_num(mvehicle_price), vehicle_type = IFNULL(mvehicle_type, ''), engine_size = IFNULL(mengine_size, '')
  WHERE vin_number = mvin_number AND (fn_entries_num(mrecord_number) = 0 OR record_number = fn_entries_num(mrecord_number)) //

-- The worksheet: T0 lines, T1 charges, T2 duties by type, T3 exemptions, T4 revenue lost to exemptions, T5 the ratio.
CREATE OR REPLACE PROCEDURE sp_get_worksheet_items(mentry_number VARCHAR(255), mentry_code VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_number);
  DECLARE mcode INT DEFAULT fn_entries_num(mentry_code);
  -- the worksheet prints each rate as a fraction (Xtraworksheet: 0.125 shows 12.5%)
  SELECT d.entry_no, d.entry_code, d.entry_group, d.line_number, d.tariff_no, d.description, d.vin_number, d.quantity, d.line_fob, d.cif_value,
    d.calculation_mode, d.id_rate / 100 AS id_rate, d.id_taxes, d.rrd_mode, d.rrd_rate / 100 AS rrd_rate, d.rrd_taxes, IFNULL(r.description, '') AS rrd_description,
    d.et_rate / 100 AS et_rate, d.et_taxes, d.excise_mode, d.excise_rate / 100 AS excise_rate, d.excise_taxes, IFNULL(x.description, '') AS excise_description,
    d.gst_rate / 100 AS gst_rate, d.gst_taxes, IFNULL(d.id_taxes, 0) + IFNULL(d.et_taxes, 0) + IFNULL(d.rrd_taxes, 0) + IFNULL(d.gst_taxes, 0)
    + IFNULL(d.excise_taxes, 0) + IFNULL(d.social_fee, 0) + IFNULL(d.admin_fee, 0) AS total_taxes
  FROM view_entry_item_details d LEFT JOIN cat_rrd_rates r ON r.rrdrate_id = d.rrdrate_id LEFT JOIN cat_excise_rates x ON x.exciserate_id = d.exciserate_id
  WHERE d.entry_no = mentry AND (mcode = 0 OR d.entry_code = mcode) ORDER BY d.entry_code, d.entry_group, d.line_number;
  SELECT * FROM view_entry_charges WHERE entry_no = mentry;
  SELECT t.description, t.amount FROM (
    SELECT 1 AS n, 'IMPORT DUTY' AS description, SUM(IFNULL(id_taxes, 0)) AS amount FROM data_entry_items WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode)
    UNION ALL SELECT 2, 'ENVIRONMENTAL TAX', SUM(IFNULL(et_taxes, 0)) FROM data_entry_items WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode)
    UNION ALL SELECT 3, 'EXCISE', SUM(IFNULL(excise_taxes, 0)) FROM data_entry_items WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode)
    UNION ALL SELECT 4, 'REVENUE REPLACEMENT', SUM(IFNULL(rrd_taxes, 0)) FROM data_entry_items WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode)
    UNION ALL SELECT 5, 'GENERAL SALES TAX', SUM(IFNULL(gst_taxes, 0)) FROM data_entry_items WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode)
    UNION ALL SELECT 6, 'SOCIAL FEE', SUM(IFNULL(social_fee, 0)) FROM data_entry_items WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode)
    UNION ALL SELECT 7, 'ADMIN FEE', SUM(IFNULL(admin_fee, 0)) FROM data_entry_items WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode)
    UNION ALL SELECT 8, 'SALES TAX PAID ON LANDING', SUM(gst_lc) FROM data_entry_items WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode)
  ) t WHERE t.amount <> 0 ORDER BY t.n;
  SELECT * FROM data_entry_duties WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode) ORDER BY line_number, tax_code;
  SELECT entry_no, IFNULL(SUM(original_taxes - taxes), 0) AS line_total, IFNULL(SUM(original_taxes), 0) AS original_taxes,
    IFNULL(SUM(taxes), 0) AS taxes, IFNULL(SUM(original_taxes - taxes), 0) AS revenue_loss
  FROM data_entry_duties WHERE entry_no = mentry AND (mcode = 0 OR entry_code = mcode) GROUP BY entry_no;
  SELECT bz_ratio, freight_ratio, fob_xch_rate FROM data_entryheader WHERE entry_no = mentry;
END //

CREATE OR REPLACE PROCEDURE sp_get_worksheet_page(mentry_number VARCHAR(255), mentry_code VARCHAR(255))
  CALL sp_get_worksheet_items(mentry_number, IF(fn_entries_num(mentry_code) = 0, '1', mentry_code)) //

-- The cover sheet: the FOB, each charge and each duty of the entry as lines (taxes.data_coversheet).
CREATE OR REPLACE PROCEDURE sp_get_cover_sheet(mentry_number VARCHAR(255))
BEGIN
  DECLARE mentry INT DEFAULT fn_entries_num(mentry_number);
  SELECT (@n := @n + 1) AS record_number, c.* FROM (SELECT @n := 0) z, (
    SELECT 'FOB VALUE' AS description, h.total_fob AS amount, h.default_currency AS currency, h.fob_xch_rate AS exchange_rate,
      ROUND(h.total_fob * h.fob_xch_rate, 2) AS line_total, 'VALUE' AS section, h.entry_no FROM data_entryheader h WHERE h.entry_no = mentry
    UNION ALL SELECT description, insurance, currency, xch_rate, local_value, 'CHARGES', entry_no FROM view_entry_charges WHERE entry_no = mentry AND insurance <> 0
    UNION ALL SELECT 'IMPORT DUTY', id_taxes, '', 1, id_taxes, 'DUTIES', entry_no FROM view_entry_totals WHERE entry_no = mentry
    UNION ALL SELECT 'ENVIRONMENTAL', et_taxes, '', 1, et_taxes, 'DUTIES', entry_no FROM view_entry_totals WHERE entry_no = mentry
    UNION ALL SELECT 'EXCISE', excise_taxes, '', 1, excise_taxes, 'DUTIES', entry_no FROM view_entry_totals WHERE entry_no = mentry
    UNION ALL SELECT 'REVENUE REPL.', rrd_taxes, '', 1, rrd_taxes, 'DUTIES', entry_no FROM view_entry_totals WHERE entry_no = mentry
    UNION ALL SELECT 'SALES TAX', gst_taxes, '', 1, gst_taxes, 'DUTIES', entry_no FROM view_entry_totals WHERE entry_no = mentry
    UNION ALL SELECT 'SOCIAL FEE', social_fee, '', 1, social_fee, 'DUTIES', entry_no FROM view_entry_totals WHERE entry_no = mentry
    UNION ALL SELECT 'ADMIN FEE', admin_fee, '', 1, admin_fee, 'DUTIES', entry_no FROM view_entry_totals WHERE entry_no = mentry) c;
END //

CREATE OR REPLACE PROCEDURE sp_generic_xml_selection(mentry_no VARCHAR(255))
BEGIN
  SELECT * FROM data_entryheader WHERE entry_no = fn_entries_num(mentry_no);
  SELECT * FROM data_entry_items WHERE entry_no = fn_entries_num(mentry_no) ORDER BY line_number;
  SELECT * FROM data_entry_bodies WHERE entry_no = fn_entries_num(mentry_no) ORDER BY entry_code;
  SELECT * FROM data_entry_attachments WHERE entry_no = fn_entries_num(mentry_no);
END //

CREATE OR REPLACE PROCEDURE sp_asycuda_selection(mentry_number VARCHAR(255), mmultiple VARCHAR(255))
BEGIN
  SELECT * FROM view_data_entryheader WHERE entry_no = fn_entries_num(mentry_number);
  SELECT * FROM data_entry_bodies WHERE entry_no = fn_entries_num(mentry_number) AND entry_code = fn_entries_num(mmultiple);
  -- each summary line also under the names of data_entry_items that import_generic_xml reads: its group, agreement, and its first line's stock, invoice, supplier
  SELECT s.*, s.invoice_group AS entry_group, s.agreement_code AS natl_status, i.stock_no, i.invoice_number, i.invoice_date, i.supplier_code
    FROM data_entry_summary s LEFT JOIN data_entry_items i ON i.record_number = (SELECT MIN(l.record_number) FROM data_entry_items l
      WHERE l.entry_no = s.entry_no AND l.entry_code = s.entry_code AND l.entry_group = s.invoice_group AND l.tariff_no = s.tariff_no)
    WHERE s.entry_no = fn_entries_num(mentry_number) AND s.entry_code = fn_entries_num(mmultiple) ORDER BY s.alternate_group;
  SELECT * FROM data_entry_attachments WHERE entry_no = fn_entries_num(mentry_number) AND entry_code = fn_entries_num(mmultiple);
  SELECT * FROM view_entry_charges WHERE entry_no = fn_entries_num(mentry_number);
END //

CREATE OR REPLACE PROCEDURE sp_data_entry_attachments(moperation VARCHAR(255), mentry_no VARCHAR(255), mentry_code VARCHAR(255), mcode VARCHAR(255),
  mreference VARCHAR(255), mdocument_date VARCHAR(255), mattach_all VARCHAR(255), mrowid VARCHAR(255), musername VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    INSERT INTO data_entry_attachments (entry_no, entry_code, code, reference, document_date, attach_all, created_by)
    VALUES (fn_entries_num(mentry_no), fn_entries_num(mentry_code), IFNULL(mcode, ''), IFNULL(mreference, ''), fn_entries_date(mdocument_date),
      IFNULL(NULLIF(mattach_all, ''), 'N'), LEFT(IFNULL(musername, ''), 15));
  ELSEIF moperation = 'MODIFY' THEN
    UPDATE data_entry_attachments SET code = IFNULL(mcode, ''), reference = IFNULL(mreference, ''), document_date = fn_entries_date(mdocument_date),
      attach_all = IFNULL(NULLIF(mattach_all, ''), 'N') WHERE attachment_id = fn_entries_num(mrowid);
  ELSEIF moperation = 'REMOVAL' THEN
    DELETE FROM data_entry_attachments WHERE attachment_id = fn_entries_num(mrowid);
  END IF;
  SELECT a.*, IFNULL(t.description, '') AS description, b.entry_status FROM data_entry_attachments a
    LEFT JOIN cat_attachment_types t ON t.code = a.code LEFT JOIN data_entry_bodies b ON b.entry_no = a.entry_no AND b.entry_code = a.entry_code
  WHERE a.entry_no = fn_entries_num(mentry_no) ORDER BY a.entry_code, a.attachment_id;
END //

CREATE OR REPLACE PROCEDURE sp_data_entry_certificates(moperation VARCHAR(255), mentry_no VARCHAR(255), mentry_code VARCHAR(255),
  mcertificate_code VARCHAR(255), mcertificate TEXT, musername VARCHAR(255), mrowid VARCHAR(255))
BEGIN
  IF moperation = 'ADDITION' THEN
    INSERT INTO data_entry_certificates (entry_no, entry_code, certificate_code, certificate, created_by)
    VALUES (fn_entries_num(mentry_no), fn_entries_num(mentry_code), IFNULL(mcertificate_code, ''), mcertificate, LEFT(IFNULL(musername, ''), 15));
  ELSEIF moperation = 'MODIFY' THEN
    UPDATE data_entry_certificates SET certificate_code = IFNULL(mcertificate_code, ''), certificate = mcertificate WHERE rowid = fn_entries_num(mrowid);
  ELSEIF moperation = 'REMOVAL' THEN
    DELETE FROM data_entry_certificates WHERE rowid = fn_entries_num(mrowid);
  END IF;
  IF moperation = 'COMBINE' THEN
    -- every certificate of the part as one text
    SELECT GROUP_CONCAT(certificate ORDER BY rowid SEPARATOR '\n\n') AS certificate FROM data_entry_certificates
    WHERE entry_no = fn_entries_num(mentry_no) AND entry_code = fn_entries_num(mentry_code);
  ELSE
    SELECT c.*, IFNULL(t.name, '') AS name, c.certificate_code AS code, IFNULL(t.description, '') AS description FROM data_entry_certificates c
      LEFT JOIN cat_certificates t ON t.code = c.certificate_code WHERE c.entry_no = fn_entries_num(mentry_no) ORDER BY c.rowid;
  END IF;
END //

DELIMITER ;
