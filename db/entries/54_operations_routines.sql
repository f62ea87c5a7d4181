-- Part 4: views and procedures for costings, purchase orders, inventory, bonded warehouse, bills, statistics,
-- consignment notes and porting. Loaded after every table file (the views join part 2's and part 3's tables).
DELIMITER //
CREATE OR REPLACE FUNCTION fn_ops_date(v VARCHAR(255)) RETURNS DATETIME DETERMINISTIC
  RETURN COALESCE(STR_TO_DATE(v, '%Y-%m-%d %H:%i:%s'), STR_TO_DATE(v, '%Y-%m-%d'), STR_TO_DATE(v, '%m/%d/%Y %H:%i:%s'),
    STR_TO_DATE(v, '%m/%d/%Y %h:%i:%s %p'), STR_TO_DATE(v, '%m/%d/%Y')) //

CREATE OR REPLACE FUNCTION fn_ops_next(mcounter VARCHAR(20)) RETURNS BIGINT NOT DETERMINISTIC MODIFIES SQL DATA
BEGIN
  UPDATE cat_counters SET last_number = LAST_INSERT_ID(last_number + 1) WHERE counter_name = mcounter;
  RETURN LAST_INSERT_ID();
END //

-- Costs spread over the entry lines: CIF plus duties, then the local costs the costings put on each line.
CREATE OR REPLACE VIEW view_cost_lines AS
  SELECT i.*, i.cif_value + IFNULL(i.id_taxes, 0) + IFNULL(i.et_taxes, 0) + IFNULL(i.rrd_taxes, 0) + IFNULL(i.excise_taxes, 0) AS duty_paid,
    IFNULL(i.gst_taxes, 0) AS gst_paid,
    i.local_cost_global + i.local_cost_item AS added_cost,
    IF(IFNULL(t.price_controlled, 'N') = 'Y' OR IFNULL(v.control_retail, 0) + IFNULL(v.control_wholesale, 0) > 0, 'Y', 'N') AS third_schedule,
    IFNULL(v.control_retail, 0) AS control_retail, IFNULL(v.control_wholesale, 0) AS control_wholesale,
    IFNULL(v.stock_quantity, 1) AS units_per_pack, IFNULL(v.local_cost, 0) AS previous_cost
  FROM data_entry_items i LEFT JOIN cat_tariff_book t ON t.tariff_no = i.tariff_no LEFT JOIN cat_inventory v ON v.stock_no = i.stock_no //

CREATE OR REPLACE VIEW view_data_entry_additional AS
  SELECT a.batch_number, LEFT(c.scope, 3) AS fee_scope, IFNULL(f.fee_description, c.item_code) AS fee_type, IFNULL(i.invoice_number, '') AS invoice_no,
    a.entry_line_number, a.fee_amount, a.entry_no
  FROM data_entry_additional a JOIN data_entry_costings c ON c.record_number = a.batch_number
    LEFT JOIN cat_fees_other f ON f.fee_code = c.item_code LEFT JOIN data_entry_items i ON i.record_number = a.entry_line_number //

CREATE OR REPLACE VIEW view_additional_charges AS
  SELECT c.entry_no, c.item_code, IFNULL(f.fee_description, c.item_code) AS fee_description, SUM(c.cost) AS total_cost
  FROM data_entry_costings c LEFT JOIN cat_fees_other f ON f.fee_code = c.item_code GROUP BY c.entry_no, c.item_code, f.fee_description //

CREATE OR REPLACE VIEW view_cost_sheet AS
  SELECT entry_no, stock_no, quantity, description, packages, invoice_amount, additional_charge AS addl_chg, discount, freight, insurance,
    ROUND(cif_value / IF(exchange_rate = 0, 1, exchange_rate), 2) AS us_cif, exchange_rate, cif_value AS cif_local,
    duty_paid - cif_value + gst_paid AS taxes, added_cost AS local_cost, duty_paid + gst_paid + added_cost AS total_cost,
    ROUND((duty_paid + gst_paid + added_cost) / IF(quantity = 0, 1, quantity), 4) AS unit_cost, duty_paid + added_cost AS ex_gst,
    cif_value + added_cost AS duty_free
  FROM view_cost_lines //

CREATE OR REPLACE VIEW view_cost_sheet_items AS
  SELECT l.entry_no, l.quantity, l.description, l.units_per_pack AS stock_quantity, l.stock_no, l.invoice_amount AS fob_value, l.exchange_rate, l.freight,
    l.insurance, l.drayage, l.cif_value, l.id_taxes, l.gst_taxes, l.et_taxes, l.rrd_taxes, l.local_cost_global, l.local_cost_item, l.id_rate,
    l.rrd_rate, l.duty_paid + l.gst_paid + l.added_cost AS shipment_cost,
    ROUND((l.duty_paid + l.gst_paid + l.added_cost) / IF(l.quantity = 0, 1, l.quantity), 4) AS unit_cost,
    IF(l.gst_rate = 0, l.cif_value, 0) AS gst_exempt, l.suppl_qty, l.suppl_weight_unit, l.entry_group, l.entry_code, l.tariff_no,
    l.gross_weight, l.net_weight, l.additional_charge, l.discount, l.invoice_amount, l.et_rate, l.gst_rate, l.excise_taxes,
    IFNULL(e.description, '') AS excise_description, l.line_number, l.invoice_number, l.bond, l.packages, l.vin_number, l.package_code,
    l.duty_paid + l.added_cost AS unit_less_gst,
    ROUND((l.duty_paid + l.added_cost) / IF(l.quantity * l.units_per_pack = 0, 1, l.quantity * l.units_per_pack), 4) AS each_less_gst,
    IFNULL(d.description, '') AS rrd_description, 'N' AS selected, l.excise_rate, l.calculation_mode, l.rrd_mode, l.excise_mode, l.suppl_desc,
    l.entry_no AS entry_no1, l.added_cost AS local_cost, l.invoice_amount AS foreign_cost, 0.0 AS pct_incr, 'N' AS price_increase,
    ROUND(l.invoice_amount / IF(l.quantity * l.units_per_pack = 0, 1, l.quantity * l.units_per_pack), 4) AS net_us_each,
    l.gross_weight AS base_weight, l.invoice_amount + l.additional_charge - l.discount + l.freight + l.insurance AS us_cif_value
  FROM view_cost_lines l LEFT JOIN cat_excise_rates e ON e.exciserate_id = l.exciserate_id LEFT JOIN cat_rrd_rates d ON d.rrdrate_id = l.rrdrate_id //

CREATE OR REPLACE VIEW view_cost_detail AS
  SELECT c.record_number, c.entry_no, c.scope, c.document_number, c.cost, c.ratio, c.calculation_mode, c.item_code,
    IFNULL(f.fee_description, c.item_code) AS fee_description, a.entry_line_number, a.fee_amount AS amount
  FROM data_entry_costings c LEFT JOIN data_entry_additional a ON a.batch_number = c.record_number LEFT JOIN cat_fees_other f ON f.fee_code = c.item_code //

-- Third schedule (price-controlled goods): the third-schedule cost spread over each controlled line.
CREATE OR REPLACE VIEW view_third_schedule AS
  SELECT l.quantity, l.description, IFNULL((SELECT third_schedule FROM cat_default_values LIMIT 1), 0) AS third_schedule, l.duty_paid AS landed_cost,
    a.fee_amount AS amount, l.duty_paid + a.fee_amount AS true_landed, l.control_wholesale,
    ROUND((l.duty_paid + a.fee_amount) / IF(l.quantity = 0, 1, l.quantity) * (1 + l.control_wholesale / 100), 2) AS max_wholesale, l.control_retail,
    ROUND((l.duty_paid + a.fee_amount) / IF(l.quantity = 0, 1, l.quantity) * (1 + l.control_retail / 100), 2) AS max_retail, l.units_per_pack AS stock_quantity,
    l.entry_no, l.record_number, a.entry_line_number, c.item_code, l.stock_no
  FROM data_entry_additional a JOIN data_entry_costings c ON c.record_number = a.batch_number
    JOIN cat_fees_other f ON f.fee_code = c.item_code AND f.third_schedule = 'Y' JOIN view_cost_lines l ON l.record_number = a.entry_line_number //

CREATE OR REPLACE PROCEDURE sp_issue_batch_number()
  SELECT fn_ops_next('BATCH') AS lastnumber //
CREATE OR REPLACE PROCEDURE sp_issue_bonding_number()
  SELECT fn_ops_next('BONDING') AS last_number //

CREATE OR REPLACE PROCEDURE sp_data_entry_costings(moperation VARCHAR(255), mentry_no VARCHAR(255), mscope VARCHAR(255), mdocument_number VARCHAR(255),
  mcost VARCHAR(255), mratio VARCHAR(255), mcalculation_mode VARCHAR(255), mitem_code VARCHAR(255), mrecord_number VARCHAR(255),
  mentry_line_number VARCHAR(255), mexchlossrate VARCHAR(255))
BEGIN
  DECLARE e INT DEFAULT fn_controls_num(mentry_no);
  DECLARE r BIGINT DEFAULT fn_controls_num(mrecord_number);
  DECLARE ln INT DEFAULT fn_controls_num(mentry_line_number);
  DECLARE c DECIMAL(18,6) DEFAULT fn_controls_num(mcost);
  CASE moperation
  WHEN 'ADDITION' THEN
    INSERT INTO data_entry_costings VALUES (r, e, IFNULL(NULLIF(mscope, ''), 'ENTRY'), IFNULL(mdocument_number, ''), c, fn_controls_num(mratio),
      IFNULL(NULLIF(mcalculation_mode, ''), 'CIF'), IFNULL(mitem_code, ''), fn_controls_num(mexchlossrate), NOW());
  WHEN 'MODIFY' THEN
    -- the form sends the cost under a new batch number: the earlier cost of this expense type is replaced
    DELETE a FROM data_entry_additional a JOIN data_entry_costings k ON k.record_number = a.batch_number
      WHERE k.entry_no = e AND k.item_code = mitem_code AND k.record_number <> r;
    DELETE FROM data_entry_costings WHERE entry_no = e AND item_code = mitem_code AND record_number <> r;
    INSERT INTO data_entry_costings VALUES (r, e, IFNULL(NULLIF(mscope, ''), 'ENTRY'), IFNULL(mdocument_number, ''), c, fn_controls_num(mratio),
      IFNULL(NULLIF(mcalculation_mode, ''), 'CIF'), IFNULL(mitem_code, ''), fn_controls_num(mexchlossrate), NOW())
      ON DUPLICATE KEY UPDATE scope = VALUES(scope), document_number = VALUES(document_number), cost = VALUES(cost), ratio = VALUES(ratio),
        calculation_mode = VALUES(calculation_mode), item_code = VALUES(item_code);
  WHEN 'ADD_LINE_ITEM' THEN
    INSERT INTO data_entry_additional (batch_number, entry_no, entry_line_number, document_number, fee_amount, ratio)
      VALUES (r, e, ln, IFNULL(mdocument_number, ''), c, fn_controls_num(mratio));
  WHEN 'VALIDATION' THEN
    SELECT IFNULL(SUM(fee_amount), 0) AS recorded_cost FROM data_entry_additional WHERE batch_number = r;
    SELECT r AS cost_id;
  WHEN 'BALANCE_COST' THEN
    UPDATE data_entry_additional SET fee_amount = fee_amount + c WHERE batch_number = r ORDER BY fee_amount DESC, line_id LIMIT 1;
  WHEN 'REMOVE' THEN
    DELETE FROM data_entry_additional WHERE batch_number = r;
    DELETE FROM data_entry_costings WHERE record_number = r;
  WHEN 'REDUCE_LOCAL' THEN
    UPDATE data_entry_items SET local_cost_item = local_cost_item - c WHERE entry_no = e AND record_number = ln;
  WHEN 'INITIALIZE_COST' THEN
    UPDATE data_entry_items SET local_cost_global = 0, local_cost_item = 0 WHERE entry_no = e;
    SELECT k.record_number, k.scope, k.document_number, a.fee_amount AS cost, a.ratio, k.calculation_mode, a.entry_line_number
      FROM data_entry_additional a JOIN data_entry_costings k ON k.record_number = a.batch_number WHERE k.entry_no = e ORDER BY a.line_id;
  WHEN 'CALCULATE' THEN
    UPDATE data_entry_items SET local_cost_global = local_cost_global + IF(mscope = 'ENTRY', c, 0),
      local_cost_item = local_cost_item + IF(mscope = 'ENTRY', 0, c) WHERE entry_no = e AND record_number = ln;
  WHEN 'GET_LINE_ITEMS' THEN
    SELECT a.batch_number AS record_number, a.fee_amount AS amount, a.entry_line_number
      FROM data_entry_additional a JOIN data_entry_costings k ON k.record_number = a.batch_number WHERE k.entry_no = e AND k.item_code = mitem_code;
  WHEN 'GET_ENTRY_ITEMS' THEN
    SELECT record_number, invoice_number, line_number, description, duty_paid AS landed_cost, cif_value, gross_weight
      FROM view_cost_lines WHERE entry_no = e AND third_schedule = 'Y' ORDER BY record_number;
  WHEN 'SEARCH' THEN
    SELECT record_number, entry_no, scope, document_number, cost, ratio, calculation_mode, item_code FROM data_entry_costings WHERE record_number = r;
  WHEN 'THIRD_SCHEDULE' THEN
    SELECT * FROM view_third_schedule WHERE entry_no = e ORDER BY record_number;
  ELSE
    -- STARTUP and SELECTION
    IF moperation = 'STARTUP' THEN
      SELECT fee_code, fee_description, calculate_loss, third_schedule, apply_gst FROM cat_fees_other WHERE fee_status = 'ACTIVE' ORDER BY fee_description;
      SELECT calculation_code, description FROM cat_cost_calculation_modes ORDER BY calculation_code;
    END IF;
    SELECT k.record_number, k.entry_no, k.scope, k.document_number, k.cost, k.ratio, k.calculation_mode, k.item_code,
      IFNULL(f.fee_description, k.item_code) AS description, IFNULL(f.fee_description, k.item_code) AS fee_description, k.cost AS amount
      FROM data_entry_costings k LEFT JOIN cat_fees_other f ON f.fee_code = k.item_code WHERE k.entry_no = e ORDER BY k.record_number;
    IF moperation = 'STARTUP' THEN
      SELECT IFNULL(SUM(gross_weight), 0) AS gross_weight, IFNULL(SUM(cif_value), 0) AS cif_value, 0 AS record_number FROM data_entry_items WHERE entry_no = e;
      SELECT entry_no, invoice_number, reference_number FROM data_entryheader WHERE entry_no = e;
      SELECT IFNULL(NULLIF((SELECT loss_rate FROM data_entryheader WHERE entry_no = e), 0),
        IFNULL(NULLIF((SELECT loss_of_exchange FROM cat_default_values LIMIT 1), 0), 1)) AS loss_rate;
      SELECT l.record_number, l.record_number AS entry_line_number, l.invoice_number, l.line_number, l.description, l.cif_value, l.gross_weight,
        'N' AS selected, l.third_schedule, l.duty_paid AS landed_cost, l.added_cost AS amount, 'N' AS calculate_loss, '' AS scope,
        '' AS document_number, 0.0 AS ratio, l.added_cost AS cost, '' AS calculation_mode
        FROM view_cost_lines l WHERE l.entry_no = e ORDER BY l.invoice_number, l.line_number;
    ELSE
      SELECT IFNULL(SUM(IF(scope = 'ENTRY', cost, 0)), 0) AS global_cost, IFNULL(SUM(IF(scope = 'ENTRY', 0, cost)), 0) AS item_cost
        FROM data_entry_costings WHERE entry_no = e;
      SELECT fee_code, fee_description FROM cat_fees_other ORDER BY fee_description;
    END IF;
    IF moperation = 'STARTUP' THEN
      SELECT IFNULL(SUM(IF(scope = 'ENTRY', cost, 0)), 0) AS global_cost, IFNULL(SUM(IF(scope = 'ENTRY', 0, cost)), 0) AS item_cost
        FROM data_entry_costings WHERE entry_no = e;
    END IF;
    SELECT a.batch_number AS record_number, a.entry_line_number, IFNULL(i.invoice_number, '') AS invoice_number, IFNULL(i.line_number, 0) AS line_number,
      IFNULL(i.description, '') AS description, a.fee_amount AS amount, a.ratio
      FROM data_entry_additional a LEFT JOIN data_entry_items i ON i.record_number = a.entry_line_number WHERE a.entry_no = e ORDER BY a.line_id;
    IF moperation = 'STARTUP' THEN
      SELECT IFNULL((SELECT third_schedule FROM cat_default_values LIMIT 1), 0) AS third_schedule;
    END IF;
  END CASE;
END //

-- Puts the costings back on the entry lines: one line (its fee scope) or, for BALANCE, every line of the entry.
CREATE OR REPLACE PROCEDURE sp_update_additional_charges(moperation VARCHAR(255), madditional_cost VARCHAR(255), mrecord_number VARCHAR(255),
  mentry_number VARCHAR(255), minvoice_number VARCHAR(255))
BEGIN
  DECLARE e INT DEFAULT fn_controls_num(mentry_number);
  DECLARE r INT DEFAULT fn_controls_num(mrecord_number);
  UPDATE data_entry_items i SET
    i.local_cost_global = (SELECT IFNULL(SUM(a.fee_amount), 0) FROM data_entry_additional a JOIN data_entry_costings k ON k.record_number = a.batch_number
      WHERE a.entry_line_number = i.record_number AND k.scope = 'ENTRY'),
    i.local_cost_item = (SELECT IFNULL(SUM(a.fee_amount), 0) FROM data_entry_additional a JOIN data_entry_costings k ON k.record_number = a.batch_number
      WHERE a.entry_line_number = i.record_number AND k.scope <> 'ENTRY')
  WHERE i.entry_no = e AND (moperation = 'BALANCE' OR i.record_number = r);
END //

CREATE OR REPLACE PROCEDURE sp_temp_cost_sheet(moperation VARCHAR(255), mentry_number VARCHAR(255), mcreated_by VARCHAR(255), mexchange_rate VARCHAR(255),
  mline_number VARCHAR(255), mwholesale_rate VARCHAR(255), minbond_rate VARCHAR(255))
BEGIN
  DECLARE e INT DEFAULT fn_controls_num(mentry_number);
  DECLARE x DECIMAL(18,6) DEFAULT fn_controls_num(mexchange_rate);
  CASE moperation
  WHEN 'STARTUP' THEN
    -- no rate of loss (0) leaves each line's loss at 0 (ADDITION)
    SELECT IFNULL(NULLIF(h.loss_rate, 0), IFNULL((SELECT loss_of_exchange FROM cat_default_values LIMIT 1), 0)) AS loss_of_exchange,
      d.wholesale_rate, d.inbond_rate FROM data_entryheader h JOIN cat_cost_sheet_defaults d WHERE h.entry_no = e;
  WHEN 'ADDITION' THEN
    -- each line's loss of exchange: its CIF at the loss rate against the rate it was declared at
    DELETE FROM temp_cost_sheet WHERE entry_no = e AND created_by = mcreated_by;
    INSERT INTO temp_cost_sheet SELECT e, mcreated_by, record_number,
      IF(x <= 0, 0, ROUND(cif_value * (x / IF(exchange_rate = 0, 1, exchange_rate) - 1), 2)), x, fn_controls_num(mwholesale_rate), fn_controls_num(minbond_rate)
      FROM data_entry_items WHERE entry_no = e;
    SELECT entry_line_number, amount FROM temp_cost_sheet WHERE entry_no = e AND created_by = mcreated_by ORDER BY entry_line_number;
  WHEN 'MODIFY' THEN
    UPDATE temp_cost_sheet SET amount = x WHERE entry_no = e AND created_by = mcreated_by AND entry_line_number = fn_controls_num(mline_number);
  ELSE
    SELECT h.entry_no, IFNULL(m.name, h.importer_code) AS importer, h.invoice_number, IFNULL(v.vessel_name, h.vessel_code) AS vessel_name,
      IFNULL(MAX(t.loss_of_exchange), h.loss_rate) AS loss_rate, h.reference_number, h.arrival_date, IFNULL(MAX(t.wholesale_rate), 0) AS wholesale_rate,
      IFNULL(MAX(t.inbond_rate), 1) AS inbond_rate, IFNULL(SUM(t.amount), 0) AS amount
      FROM data_entryheader h LEFT JOIN cat_importers m ON m.code = h.importer_code LEFT JOIN cat_vessels v ON v.vessel_code = h.vessel_code
      LEFT JOIN temp_cost_sheet t ON t.entry_no = h.entry_no AND t.created_by = mcreated_by WHERE h.entry_no = e
      GROUP BY h.entry_no, m.name, h.importer_code, h.invoice_number, v.vessel_name, h.vessel_code, h.loss_rate, h.reference_number, h.arrival_date;
    -- named as XtraCostSheetOld reads them; its "Exch. Loss" column is exchange_rate
    SELECT l.record_number AS entry_line_number, l.stock_no AS stock_number, l.description AS item_name, l.quantity, l.invoice_amount AS value_fob,
      l.cif_value AS value_cif, l.id_rate, IFNULL(l.id_taxes, 0) AS id_duties, l.gst_paid AS gst_duties, IFNULL(l.et_taxes, 0) AS env_duties,
      IFNULL(l.rrd_taxes, 0) AS rrd_duties, l.excise_taxes AS exc_duties, l.added_cost AS additional_cost, IFNULL(t.amount, 0) AS exchange_rate,
      l.duty_paid + l.gst_paid + l.added_cost AS shipment_cost, l.duty_paid + l.gst_paid + l.added_cost + IFNULL(t.amount, 0) AS adjusted_cost,
      ROUND((l.duty_paid + l.added_cost + IFNULL(t.amount, 0)) / IF(l.quantity = 0, 1, l.quantity), 4) AS unit_cost,
      ROUND((l.duty_paid + l.added_cost + IFNULL(t.amount, 0)) / IF(l.quantity = 0, 1, l.quantity) * (1 + IFNULL(t.wholesale_rate, 0) / 100), 2) AS suggested_wholesale,
      ROUND((l.duty_paid + l.added_cost + IFNULL(t.amount, 0)) / IF(l.quantity = 0, 1, l.quantity) * IFNULL(t.inbond_rate, 1), 2) AS inbond_cost,
      l.previous_cost AS local_cost
      FROM view_cost_lines l LEFT JOIN temp_cost_sheet t ON t.entry_no = l.entry_no AND t.created_by = mcreated_by AND t.entry_line_number = l.record_number
      WHERE l.entry_no = e ORDER BY l.invoice_number, l.line_number;
    SELECT * FROM view_additional_charges WHERE entry_no = e ORDER BY fee_description;
  END CASE;
END //

CREATE OR REPLACE VIEW view_purchase_orders AS
  SELECT o.order_number, o.date_issued, o.current_status, o.username, o.comments, o.freight, o.xchrate, o.entry_ratio, o.fob_value, o.supplier_code,
    o.country, o.reference, o.insurance_rate, o.insurance, o.expected_arrival, o.expected_vessel, o.entry_number, o.currency_code, o.agreement_code,
    i.stock_no, i.quantity, i.price, i.date_added, i.import_duty, i.gst, i.rrd, i.et, i.received, i.tariff_no, i.quantity * i.price AS extended,
    IFNULL(v.item_name, '') AS item_name, i.line_no, i.cif_value, i.id_taxes, i.gst_taxes, i.et_taxes, i.rrd_taxes, i.excise_taxes
  FROM data_purchase_orders o JOIN data_purchase_orders_items i ON i.order_number = o.order_number LEFT JOIN cat_inventory v ON v.stock_no = i.stock_no //

CREATE OR REPLACE PROCEDURE sp_purchase_orders_controls(moperation VARCHAR(255), morder_number VARCHAR(255))
  SELECT 'N' AS include, i.order_number, i.line_no, i.stock_no, IFNULL(v.item_name, '') AS item_name, i.tariff_no, i.quantity, i.price, i.received
  FROM data_purchase_orders o JOIN data_purchase_orders_items i ON i.order_number = o.order_number LEFT JOIN cat_inventory v ON v.stock_no = i.stock_no
  WHERE o.current_status = 'OPEN' AND i.received < i.quantity AND (fn_controls_num(morder_number) = 0 OR o.order_number = fn_controls_num(morder_number))
  ORDER BY i.order_number, i.line_no //

CREATE OR REPLACE PROCEDURE sp_data_purchase_order_items(moperation VARCHAR(255), morder_number VARCHAR(255), mstock_no VARCHAR(255), mquantity VARCHAR(255),
  mprice VARCHAR(255), musername VARCHAR(255), mimport_duty VARCHAR(255), mgst VARCHAR(255), mrrd VARCHAR(255), met VARCHAR(255), mreceived VARCHAR(255),
  mtariff_no VARCHAR(255), mrowid VARCHAR(255), mbonded VARCHAR(255), mexcise VARCHAR(255), mpackage_code VARCHAR(255), magreement_code VARCHAR(255),
  mgross_weight VARCHAR(255), mnet_weight VARCHAR(255), mline_no VARCHAR(255))
BEGIN
  DECLARE o INT DEFAULT fn_controls_num(morder_number);
  DECLARE r INT DEFAULT fn_controls_num(mrowid);
  IF moperation = 'SUMMARIZE' THEN
    SELECT IFNULL(SUM(quantity * price), 0) AS total_purchases FROM data_purchase_orders_items WHERE order_number = o;
  ELSE
    IF moperation = 'ADDITION' THEN
      CALL sp_controls_require(mstock_no, 'Stock number');
      IF o = 0 THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Order number must not be blank.'; END IF;
      INSERT IGNORE INTO data_purchase_orders (order_number, date_issued, username, agreement_code) VALUES (o, NOW(), musername, IFNULL(magreement_code, ''));
      INSERT INTO data_purchase_orders_items (order_number, stock_no, quantity, price, date_added, username, import_duty, gst, rrd, et, received, tariff_no,
        bonded, exciserate_id, package_code, agreement_code, gross_weight, net_weight)
        VALUES (o, TRIM(mstock_no), fn_controls_num(mquantity), fn_controls_num(mprice), NOW(), musername, fn_controls_num(mimport_duty), fn_controls_num(mgst),
          fn_controls_num(mrrd), fn_controls_num(met), fn_controls_num(mreceived), IFNULL(mtariff_no, ''), IFNULL(NULLIF(mbonded, ''), 'N'),
          fn_controls_num(mexcise), IFNULL(mpackage_code, ''), IFNULL(magreement_code, ''), fn_controls_num(mgross_weight), fn_controls_num(mnet_weight));
    ELSEIF moperation = 'MODIFY' THEN
      UPDATE data_purchase_orders_items SET stock_no = mstock_no, quantity = fn_controls_num(mquantity), price = fn_controls_num(mprice), username = musername,
        import_duty = fn_controls_num(mimport_duty), gst = fn_controls_num(mgst), rrd = fn_controls_num(mrrd), et = fn_controls_num(met),
        received = fn_controls_num(mreceived), tariff_no = IFNULL(mtariff_no, ''), bonded = IFNULL(NULLIF(mbonded, ''), 'N'), exciserate_id = fn_controls_num(mexcise),
        package_code = IFNULL(mpackage_code, ''), agreement_code = IFNULL(magreement_code, ''), gross_weight = fn_controls_num(mgross_weight),
        net_weight = fn_controls_num(mnet_weight) WHERE line_no = r;
      SELECT order_number INTO o FROM data_purchase_orders_items WHERE line_no = r;
    ELSEIF moperation = 'REMOVE' THEN
      DELETE FROM data_purchase_orders_items WHERE line_no = r AND (o = 0 OR order_number = o);
    ELSEIF moperation = 'RECEIVE_ALL' THEN
      UPDATE data_purchase_orders_items SET received = quantity WHERE order_number = o;
    END IF;
    SELECT 'N' AS include, i.line_no, i.order_number, i.stock_no, IFNULL(v.item_name, '') AS item_name, IFNULL(v.other_name, '') AS other_name,
      IFNULL(v.item_name, '') AS description, i.tariff_no, IFNULL(t.description, '') AS tariff_description, IFNULL(t.rpt_unit, '') AS rpt_unit,
      IFNULL(t.supplementary1, '') AS supplementary1, i.quantity, i.received, i.price, i.import_duty, i.gst, i.rrd, i.et, i.exciserate_id, i.bonded,
      i.package_code, i.agreement_code, i.gross_weight, i.net_weight, i.quantity * i.price AS extended
      FROM data_purchase_orders_items i LEFT JOIN cat_inventory v ON v.stock_no = i.stock_no LEFT JOIN cat_tariff_book t ON t.tariff_no = i.tariff_no
      WHERE (moperation = 'SELECTION' AND r <> 0 AND i.line_no = r) OR ((moperation <> 'SELECTION' OR r = 0) AND i.order_number = o)
      ORDER BY i.line_no;
  END IF;
END //

-- FormPurchaseOrders.update_order_header: ADDITION issues the number, MODIFY/CLOSE update; all but ACTIVES return the order.
CREATE OR REPLACE PROCEDURE sp_data_purchase_orders(moperation VARCHAR(255), morder_number VARCHAR(255), mclosed VARCHAR(255), musername VARCHAR(255),
  mcomments VARCHAR(255), mfreight VARCHAR(255), mxchrate VARCHAR(255), mentry_ratio VARCHAR(255), mfob_value VARCHAR(255), msupplier_code VARCHAR(255),
  mcountry VARCHAR(255), mreference VARCHAR(255), minsurance_rate VARCHAR(255), minsurance VARCHAR(255), mexpected_arrival VARCHAR(255),
  mexpected_vessel VARCHAR(255), mentry_number VARCHAR(255), mcurrency_code VARCHAR(255), magreement_code VARCHAR(255), mdocument_type VARCHAR(255),
  mdocument_number VARCHAR(255), minvoice_number VARCHAR(255), mregime_code VARCHAR(255))
BEGIN
  DECLARE o INT DEFAULT fn_controls_num(morder_number);
  IF moperation = 'ADDITION' THEN
    SET o = fn_ops_next('PURCHASE_ORDER');
    INSERT INTO data_purchase_orders (order_number, date_issued, username) VALUES (o, NOW(), IFNULL(musername, ''));
  END IF;
  IF moperation IN ('ADDITION', 'MODIFY') THEN
    UPDATE data_purchase_orders SET username = IFNULL(musername, ''), comments = IFNULL(mcomments, ''), freight = fn_controls_num(mfreight),
      xchrate = IF(fn_controls_num(mxchrate) = 0, 1, fn_controls_num(mxchrate)), supplier_code = IFNULL(msupplier_code, ''), country = IFNULL(mcountry, ''),
      reference = IFNULL(mreference, ''), insurance_rate = fn_controls_num(minsurance_rate), insurance = fn_controls_num(minsurance),
      expected_arrival = fn_ops_date(mexpected_arrival), expected_vessel = IFNULL(mexpected_vessel, ''), entry_number = fn_controls_num(mentry_number),
      currency_code = IFNULL(mcurrency_code, ''), agreement_code = IFNULL(magreement_code, ''), document_type = IFNULL(mdocument_type, ''),
      document_number = IFNULL(mdocument_number, ''), invoice_number = IFNULL(minvoice_number, ''), regime_code = IFNULL(mregime_code, '')
      WHERE order_number = o;
  ELSEIF moperation = 'CLOSE' THEN
    UPDATE data_purchase_orders SET current_status = 'CLOSED', comments = IFNULL(mcomments, comments) WHERE order_number = o;
  END IF;
  IF moperation = 'ACTIVES' THEN
    SELECT p.order_number, p.date_issued, p.reference, p.expected_arrival, p.expected_vessel, IFNULL(c.description, p.country) AS country_name, p.username,
      (SELECT COUNT(*) FROM data_purchase_orders_items i WHERE i.order_number = p.order_number) AS items, p.comments,
      IF(p.current_status = 'CLOSED', 'Y', 'N') AS closed
      FROM data_purchase_orders p LEFT JOIN cat_countries c ON c.code = p.country WHERE p.current_status <> 'CLOSED' ORDER BY p.order_number DESC;
  ELSE
    SELECT * FROM data_purchase_orders WHERE order_number = o;
  END IF;
END //

CREATE OR REPLACE VIEW view_cat_inventory AS
  SELECT i.*, i.reorder_number AS supplier_reorder, i.tariff_no AS tariff_code, IFNULL(p.description, '') AS package_type,
    IFNULL(s.name, '') AS supplier_name, IFNULL(t.description, '') AS tariff_description, i.baha AS bond, i.regime_code AS regime
  FROM cat_inventory i LEFT JOIN cat_packages p ON p.code = i.package_code LEFT JOIN cat_suppliers s ON s.code = i.supplier_code
    LEFT JOIN cat_tariff_book t ON t.tariff_no = i.tariff_no //

CREATE OR REPLACE PROCEDURE sp_cat_inventory(moperation VARCHAR(255), mstock_no VARCHAR(255), mdepartment_code VARCHAR(255), mitem_name VARCHAR(255),
  mother_name VARCHAR(255), mpackage_code VARCHAR(255), mstock_quantity VARCHAR(255), mnet_weight VARCHAR(255), mgross_weight VARCHAR(255),
  mtariff_no VARCHAR(255), mec_code VARCHAR(255), mcpc_code VARCHAR(255), mwholesale VARCHAR(255), mwarehouse_code VARCHAR(255), mbaha VARCHAR(255),
  mcontrol_retail VARCHAR(255), mcontrol_wholesale VARCHAR(255), mregime_code VARCHAR(255), msupplier_code VARCHAR(255), mcountry_code VARCHAR(255),
  mreorder_number VARCHAR(255), mprocedure_code VARCHAR(255), mcatalogue_code VARCHAR(255), mcalling_mode VARCHAR(255), mretail VARCHAR(255),
  mperformed_by VARCHAR(255))
BEGIN
  DECLARE mtariff VARCHAR(15) DEFAULT '';
  CASE moperation
  WHEN 'STARTUP' THEN
    SELECT code, description FROM cat_packages ORDER BY code;
    SELECT code, description FROM cat_departments ORDER BY code;
    SELECT code, description FROM cat_warehouses ORDER BY code;
    SELECT code, description FROM cat_countries ORDER BY code;
    SELECT code, description FROM cat_regimes ORDER BY code;
    SELECT regime AS regime_code, regime, code AS cpc_code, code, description, cfz, default_social_fee_code, default_admin_fee_code
      FROM cat_cpcs ORDER BY regime, code;
    SELECT code, description FROM cat_customs_procedures ORDER BY code;
    SELECT code, name, street, city, district FROM cat_suppliers ORDER BY name;
    SELECT * FROM view_cat_inventory WHERE stock_no = mstock_no OR IFNULL(mcalling_mode, '') NOT IN ('ENTRY', 'ORDER') ORDER BY item_name LIMIT 500;
    SELECT code, description, exchange_rate FROM cat_currencies ORDER BY code;
    SELECT code, description FROM cat_categories ORDER BY code;
    SELECT fee_code, description, rate FROM cat_fees_additional ORDER BY fee_code;
    SELECT * FROM cat_social_extensions WHERE current_status = 'ACTIVE';
  WHEN 'ADDITION' THEN
    CALL sp_controls_require(mstock_no, 'Stock number');
    INSERT INTO cat_inventory (stock_no, department_code, item_name, other_name, package_code, stock_quantity, net_weight, gross_weight, tariff_no, ec_code,
      cpc_code, wholesale, warehouse_code, baha, control_retail, control_wholesale, regime_code, supplier_code, country_code, reorder_number, procedure_code,
      catalogue_code, retail, date_introduced, performed_by, date_modified)
      VALUES (TRIM(mstock_no), IFNULL(mdepartment_code, ''), IFNULL(mitem_name, ''), IFNULL(mother_name, ''), IFNULL(mpackage_code, ''),
        IFNULL(NULLIF(fn_controls_num(mstock_quantity), 0), 1), fn_controls_num(mnet_weight), fn_controls_num(mgross_weight), IFNULL(mtariff_no, ''),
        IFNULL(mec_code, ''), IFNULL(mcpc_code, ''), fn_controls_num(mwholesale), IFNULL(mwarehouse_code, ''), IFNULL(NULLIF(mbaha, ''), 'N'),
        fn_controls_num(mcontrol_retail), fn_controls_num(mcontrol_wholesale), IFNULL(mregime_code, ''), IFNULL(msupplier_code, ''),
        IFNULL(mcountry_code, ''), IFNULL(mreorder_number, ''), IFNULL(mprocedure_code, ''), IFNULL(mcatalogue_code, ''), fn_controls_num(mretail),
        NOW(), IFNULL(mperformed_by, ''), NOW());
    SELECT * FROM view_cat_inventory WHERE stock_no = TRIM(mstock_no);
  WHEN 'MODIFY' THEN
    UPDATE cat_inventory SET department_code = IFNULL(mdepartment_code, ''), item_name = IFNULL(mitem_name, ''), other_name = IFNULL(mother_name, ''),
      package_code = IFNULL(mpackage_code, ''), stock_quantity = IFNULL(NULLIF(fn_controls_num(mstock_quantity), 0), 1), net_weight = fn_controls_num(mnet_weight),
      gross_weight = fn_controls_num(mgross_weight), tariff_no = IFNULL(mtariff_no, ''), ec_code = IFNULL(mec_code, ''), cpc_code = IFNULL(mcpc_code, ''),
      wholesale = fn_controls_num(mwholesale), warehouse_code = IFNULL(mwarehouse_code, ''), baha = IFNULL(NULLIF(mbaha, ''), 'N'),
      control_retail = fn_controls_num(mcontrol_retail), control_wholesale = fn_controls_num(mcontrol_wholesale), regime_code = IFNULL(mregime_code, ''),
      supplier_code = IFNULL(msupplier_code, ''), country_code = IFNULL(mcountry_code, ''), reorder_number = IFNULL(mreorder_number, ''),
      procedure_code = IFNULL(mprocedure_code, ''), catalogue_code = IFNULL(mcatalogue_code, ''), retail = fn_controls_num(mretail),
      performed_by = IFNULL(mperformed_by, ''), date_modified = NOW()
    WHERE stock_no = mstock_no;
    SELECT * FROM view_cat_inventory WHERE stock_no = mstock_no;
  WHEN 'STOCK' THEN
    -- mdepartment_code carries the agreement here
    SELECT tariff_no INTO mtariff FROM cat_inventory WHERE stock_no = mstock_no;
    SELECT * FROM view_cat_inventory WHERE stock_no = mstock_no;
    SELECT IFNULL(t.discontinued, 'N') AS discontinued, IFNULL(t.calculation_mode, 'P') AS calculation_mode,
      IFNULL(r.rrd_base_mode, 'P') AS rrd_base_mode, IFNULL(r.ex_symbol, '%') AS ex_symbol, t.tariff_no, t.description
      FROM (SELECT 1 AS x) d LEFT JOIN cat_tariff_book t ON t.tariff_no = mtariff
      LEFT JOIN view_tax_rates r ON r.tariff_no = mtariff AND r.agreement_code = mdepartment_code;
  WHEN 'ITEM-LIKE' THEN SELECT * FROM view_cat_inventory WHERE item_name LIKE mitem_name OR other_name LIKE mitem_name ORDER BY item_name;
  WHEN 'SIMILAR' THEN SELECT * FROM view_cat_inventory WHERE tariff_no = mtariff_no ORDER BY item_name;
  WHEN 'SUPPLIER' THEN SELECT * FROM view_cat_inventory WHERE supplier_code = msupplier_code ORDER BY item_name;
  WHEN 'DEPARTMENT' THEN SELECT * FROM view_cat_inventory WHERE department_code = mdepartment_code ORDER BY item_name;
  WHEN 'ITEM_HISTORY' THEN
    SELECT i.entry_no, i.invoice_number, i.line_number, i.quantity, i.invoice_amount, i.cif_value, i.local_cost_global + i.local_cost_item AS local_cost
      FROM data_entry_items i WHERE i.stock_no = mstock_no ORDER BY i.entry_no DESC;
  ELSE SELECT * FROM view_cat_inventory WHERE stock_no = mstock_no;
  END CASE;
END //

CREATE OR REPLACE PROCEDURE sp_update_inventory(moperation VARCHAR(255), mstock_number VARCHAR(255), mbz_cost_each VARCHAR(255), mus_cost_each VARCHAR(255),
  mretail VARCHAR(255), mwholesale VARCHAR(255), mmarkup VARCHAR(255))
  UPDATE cat_inventory SET local_cost = fn_controls_num(mbz_cost_each), foreign_cost = fn_controls_num(mus_cost_each),
    retail = IF(fn_controls_num(mretail) > 0, fn_controls_num(mretail), retail), wholesale = IF(fn_controls_num(mwholesale) > 0, fn_controls_num(mwholesale), wholesale),
    markup = IF(fn_controls_num(mmarkup) > 0, fn_controls_num(mmarkup), markup), date_modified = NOW()
  WHERE stock_no = mstock_number //

CREATE OR REPLACE VIEW master_warehouse AS
  SELECT l.*, l.quantity - l.quantity_out AS balance FROM data_warehouse_ledger l //

-- FormWarehouseManager.display_ledger (utilities.select_warehouse_records): the bond ledger with balances; mstock_no '' = every item.
CREATE OR REPLACE PROCEDURE sp_select_warehouse_records(moperation VARCHAR(255), mstock_no VARCHAR(255))
  SELECT * FROM master_warehouse WHERE (IFNULL(mstock_no, '') = '' OR stock_no = mstock_no)
    AND CASE moperation WHEN 'CONFIRMED' THEN bonding_number > 0 WHEN 'UNCONFIRMED' THEN bonding_number = 0 WHEN 'BALANCES' THEN balance > 0 ELSE TRUE END
  ORDER BY record_number //

CREATE OR REPLACE PROCEDURE sp_update_bonded_warehouse(moperation VARCHAR(255), mentry_number VARCHAR(255), mrecord_number VARCHAR(255),
  mtransaction_number VARCHAR(255), mquantity_out VARCHAR(255))
BEGIN
  DECLARE e INT DEFAULT fn_controls_num(mentry_number);
  DECLARE r BIGINT DEFAULT fn_controls_num(mrecord_number);
  DECLARE q DECIMAL(18,6) DEFAULT fn_controls_num(mquantity_out);
  IF moperation = 'ISSUE_NUMBER' THEN
    -- mrecord_number is the entry line, mtransaction_number its new bonding number: the line goes into the bond ledger
    UPDATE data_entry_items SET bonding_number = fn_controls_num(mtransaction_number) WHERE record_number = r;
    DELETE FROM data_warehouse_ledger WHERE item_record = r;
    INSERT INTO data_warehouse_ledger (bonding_number, entry_no, entry_code, line_number, item_record, stock_no, tariff_no, description, quantity, packages,
      gross_weight, net_weight, package_code, invoice_number, invoice_date, invoice_amount, additional_charge, discount, freight, insurance, cif_value,
      currency_code, regime_code, cpc_code, procedure_code, country_code, id_rate, gst_rate, et_rate, rrd_rate, id_taxes, gst_taxes, et_taxes, rrd_taxes,
      suppl_weight, suppl_desc, suppl_qty, vin_number, alternate_group, supplier_code, warehouse_code, created_by, date_created)
      SELECT i.bonding_number, i.entry_no, i.entry_code, i.line_number, i.record_number, i.stock_no, i.tariff_no, i.description, i.quantity, i.packages,
        i.gross_weight, i.net_weight, i.package_code, i.invoice_number, i.invoice_date, i.invoice_amount, i.additional_charge, i.discount, i.freight, i.insurance,
        i.cif_value, i.currency_code, i.regime_code, i.cpc_code, i.procedure_code, i.country_code, i.id_rate, i.gst_rate, i.et_rate, i.rrd_rate, IFNULL(i.id_taxes, 0),
        IFNULL(i.gst_taxes, 0), IFNULL(i.et_taxes, 0), IFNULL(i.rrd_taxes, 0), i.suppl_weight, i.suppl_desc, i.suppl_qty, IFNULL(i.vin_number, ''), i.alternate_group, i.supplier_code,
        IFNULL((SELECT warehouse_code FROM cat_inventory WHERE stock_no = i.stock_no), ''), '', NOW()
      FROM data_entry_items i WHERE i.record_number = r;
    INSERT IGNORE INTO data_master_warehouse VALUES (e, NOW());
    SELECT bonding_number, quantity FROM data_warehouse_ledger WHERE item_record = r;
  ELSEIF moperation = 'REDUCE_BALANCE' THEN
    -- mrecord_number carries the bonding number here
    UPDATE data_warehouse_ledger SET quantity_out = quantity_out + q WHERE bonding_number = r;
    INSERT INTO data_warehouse_withdrawals (bonding_number, entry_no, quantity_out, date_created) VALUES (r, e, q, NOW());
    SELECT bonding_number, quantity, quantity_out, quantity - quantity_out AS balance FROM data_warehouse_ledger WHERE bonding_number = r;
  ELSEIF moperation = 'CONFIRM' THEN
    -- FormWarehouseManager "Conf. Receipt": mrecord_number is the ledger row, mtransaction_number the bonding number just issued
    UPDATE data_warehouse_ledger SET bonding_number = fn_controls_num(mtransaction_number) WHERE record_number = r AND bonding_number = 0;
    SELECT bonding_number, quantity FROM data_warehouse_ledger WHERE record_number = r;
  ELSE
    SELECT bonding_number, quantity, record_number, stock_no FROM data_entry_items WHERE entry_no = e AND bonding_number > 0 ORDER BY record_number;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_warehouse_source_documents()
  SELECT h.entry_no, h.arrival_date, h.document_number, h.document_type_code, IFNULL(m.name, h.importer_code) AS importer_name, h.invoice_number,
    h.manifest_reference AS manifest, h.reference_number, IFNULL(s.name, h.supplier_code) AS supplier_name, h.transaction_type AS `transaction`
  FROM data_entryheader h LEFT JOIN cat_importers m ON m.code = h.importer_code LEFT JOIN cat_suppliers s ON s.code = h.supplier_code
  ORDER BY h.entry_no //

CREATE OR REPLACE PROCEDURE sp_startup_controls(moperation VARCHAR(255))
  SELECT search_mode, description, search_type, user_supplied FROM audit_search_modes ORDER BY search_mode //

CREATE OR REPLACE PROCEDURE sp_data_warehouse_ledger(
  moperation VARCHAR(255), mcurrent_user VARCHAR(255), mentry_no VARCHAR(255), mstock_no VARCHAR(255), mtariff_no VARCHAR(255), mquantity VARCHAR(255), 
  mdescription VARCHAR(255), mpackages VARCHAR(255), mgross_weight VARCHAR(255), mnet_weight VARCHAR(255), mpackage_code VARCHAR(255), minvoice_amount 
  VARCHAR(255), madditional_charge VARCHAR(255), mdiscount VARCHAR(255), mcurrency_code VARCHAR(255), mregime_code VARCHAR(255), mcpc_code 
  VARCHAR(255), mprocedure_code VARCHAR(255), msuppl_weight VARCHAR(255), msuppl_desc VARCHAR(255), mentry_code VARCHAR(255), mentry_group 
  VARCHAR(255), mcountry_code VARCHAR(255), minvoice_number VARCHAR(255), minvoice_page VARCHAR(255), mlicense_number VARCHAR(255), mrecord_number 
  VARCHAR(255), mline_number VARCHAR(255), mid_rate VARCHAR(255), mgst_rate VARCHAR(255), met_rate VARCHAR(255), mrrd_rate VARCHAR(255), mrrd_mode 
  VARCHAR(255), mrrd_unit VARCHAR(255), mnatl_status VARCHAR(255), msuppl_weight_unit VARCHAR(255), mpacking_list VARCHAR(255), mid_taxes VARCHAR(255), 
  mgst_taxes VARCHAR(255), met_taxes VARCHAR(255), mrrd_taxes VARCHAR(255), mcif_value VARCHAR(255), mfreight VARCHAR(255), mid_rate_exemption 
  VARCHAR(255), mgst_rate_exemption VARCHAR(255), met_rate_exemption VARCHAR(255), mrrd_rate_exemption VARCHAR(255), mcalculation_mode VARCHAR(255), 
  mselection VARCHAR(255), mec_code VARCHAR(255), mtemp_1 VARCHAR(255), msuppl_qty VARCHAR(255), mvin_number VARCHAR(255), mvehicle_year VARCHAR(255), 
  mvehicle_make VARCHAR(255), mvehicle_color VARCHAR(255), mvehicle_mileage VARCHAR(255), mvehicle_gvw VARCHAR(255), mvehicle_enginecapacity 
  VARCHAR(255), mvehicle_class VARCHAR(255), mvehicle_passengers VARCHAR(255), mvehicle_license VARCHAR(255), mbill_of_sale VARCHAR(255), 
  mvehicle_price VARCHAR(255), minsurance VARCHAR(255), mvehicle_type VARCHAR(255), mengine_size VARCHAR(255), minvoice_date VARCHAR(255), msocial_fee 
  VARCHAR(255), madmin_fee VARCHAR(255), malternate_group VARCHAR(255), mlocal_cost_global VARCHAR(255), mlocal_cost_item VARCHAR(255), mdrayage 
  VARCHAR(255), mother VARCHAR(255), massessment_number VARCHAR(255), massessment_date VARCHAR(255), mwarehouse_code VARCHAR(255), mbonding_number 
  VARCHAR(255), mquantity_out VARCHAR(255), msupplier_code VARCHAR(255), mrepacking_quantity VARCHAR(255))
BEGIN
  DECLARE e INT DEFAULT fn_controls_num(mentry_no);
  DECLARE b BIGINT DEFAULT fn_controls_num(mbonding_number);
  IF moperation = 'ADDITION' THEN
    -- bonding number as passed: 0 = received, unconfirmed until "Conf. Receipt" (sp_update_bonded_warehouse CONFIRM) issues one
    INSERT INTO data_warehouse_ledger (bonding_number, entry_no, entry_code, line_number, stock_no, tariff_no, description, quantity, quantity_out, packages,
      gross_weight, net_weight, package_code, invoice_number, invoice_date, invoice_amount, additional_charge, discount, freight, insurance, cif_value,
      currency_code, regime_code, cpc_code, procedure_code, country_code, id_rate, gst_rate, et_rate, rrd_rate, id_taxes, gst_taxes, et_taxes, rrd_taxes,
      suppl_weight, suppl_desc, suppl_qty, vin_number, alternate_group, assessment_number, assessment_date, warehouse_code, supplier_code,
      repacking_quantity, created_by, date_created)
      VALUES (b, e, IFNULL(mentry_code, ''), fn_controls_num(mline_number), IFNULL(mstock_no, ''), IFNULL(mtariff_no, ''), IFNULL(mdescription, ''),
        fn_controls_num(mquantity), fn_controls_num(mquantity_out), fn_controls_num(mpackages), fn_controls_num(mgross_weight), fn_controls_num(mnet_weight),
        IFNULL(mpackage_code, ''), IFNULL(minvoice_number, ''), fn_ops_date(minvoice_date), fn_controls_num(minvoice_amount), fn_controls_num(madditional_charge),
        fn_controls_num(mdiscount), fn_controls_num(mfreight), fn_controls_num(minsurance), fn_controls_num(mcif_value), IFNULL(mcurrency_code, ''),
        IFNULL(mregime_code, ''), IFNULL(mcpc_code, ''), IFNULL(mprocedure_code, ''), IFNULL(mcountry_code, ''), fn_controls_num(mid_rate),
        fn_controls_num(mgst_rate), fn_controls_num(met_rate), fn_controls_num(mrrd_rate), fn_controls_num(mid_taxes), fn_controls_num(mgst_taxes),
        fn_controls_num(met_taxes), fn_controls_num(mrrd_taxes), fn_controls_num(msuppl_weight), IFNULL(msuppl_desc, ''), fn_controls_num(msuppl_qty),
        IFNULL(mvin_number, ''), fn_controls_num(malternate_group), IFNULL(massessment_number, ''), fn_ops_date(massessment_date),
        IFNULL(mwarehouse_code, ''), IFNULL(msupplier_code, ''), fn_controls_num(mrepacking_quantity), IFNULL(mcurrent_user, ''), NOW());
    INSERT IGNORE INTO data_master_warehouse VALUES (e, NOW());
    SELECT * FROM master_warehouse WHERE record_number = LAST_INSERT_ID();
  ELSE
    -- CHECK_USAGE: what has left the bond from this entry, and how many lines of other entries draw on it
    SELECT IFNULL(SUM(quantity_out), 0) AS taken_out FROM data_warehouse_ledger WHERE entry_no = e;
    SELECT COUNT(*) AS committed_items FROM data_entry_items WHERE source_entry = e AND entry_no <> e;
  END IF;
END //

CREATE OR REPLACE VIEW view_data_bills AS
  SELECT b.date_created, b.created_by, b.payment_terms, b.issued_to, b.invoice_total, i.record_number, b.bill_no, i.quantity,
    IFNULL(f.fee_description, i.fee_code) AS fee_code, i.charges, i.quantity * i.charges AS extended_cost, b.line_count, b.physical_address, b.telephone,
    b.comments AS header_comments, i.apply_gst, i.gst_taxes, i.comments AS line_comments, i.line_number, i.fee_code AS item_code, b.current_status
  FROM data_bills b JOIN data_bill_items i ON i.bill_no = b.bill_no LEFT JOIN cat_fees_other f ON f.fee_code = i.fee_code //

CREATE OR REPLACE PROCEDURE sp_data_bills(moperation VARCHAR(255), mbill_number VARCHAR(255), mpayment_terms VARCHAR(255), missued_to VARCHAR(255),
  minvoice_total VARCHAR(255), mline_count VARCHAR(255), mquantity VARCHAR(255), mfee_code VARCHAR(255), mcharges VARCHAR(255), mcomments VARCHAR(255),
  mcreated_by VARCHAR(255), mphysical_address VARCHAR(255), mtelephone VARCHAR(255), mheading_comments VARCHAR(255), mline_number VARCHAR(255),
  mstarting_date VARCHAR(255), mending_date VARCHAR(255))
BEGIN
  DECLARE b INT DEFAULT fn_controls_num(mbill_number);
  DECLARE g DECIMAL(8,2) DEFAULT IFNULL((SELECT gst_rate FROM cat_billing_defaults LIMIT 1), 0);
  DECLARE mamount DECIMAL(18,6) DEFAULT fn_controls_num(mquantity) * fn_controls_num(mcharges);
  CASE moperation
  WHEN 'ADDITION' THEN
    INSERT INTO data_bills (payment_terms, issued_to, invoice_total, line_count, comments, physical_address, telephone, created_by, date_created)
      VALUES (IFNULL(mpayment_terms, ''), IFNULL(missued_to, ''), fn_controls_num(minvoice_total), fn_controls_num(mline_count), IFNULL(mheading_comments, ''),
        IFNULL(mphysical_address, ''), IFNULL(mtelephone, ''), IFNULL(mcreated_by, ''), NOW());
    SELECT LAST_INSERT_ID() AS bill_no;
  WHEN 'ADD_ITEM' THEN
    -- the item's GST follows its fee's apply_gst flag; the bill totals are kept in step
    INSERT INTO data_bill_items (bill_no, line_number, quantity, fee_code, charges, comments, apply_gst, gst_taxes)
      SELECT b, fn_controls_num(mline_number), fn_controls_num(mquantity), IFNULL(mfee_code, ''), fn_controls_num(mcharges), LEFT(IFNULL(mcomments, ''), 45),
        IFNULL(f.apply_gst, 'N'), IF(IFNULL(f.apply_gst, 'N') = 'Y', ROUND(mamount * g / 100, 2), 0)
      FROM (SELECT 1 AS x) d LEFT JOIN cat_fees_other f ON f.fee_code = mfee_code;
    UPDATE data_bills SET invoice_total = (SELECT IFNULL(SUM(quantity * charges), 0) FROM data_bill_items WHERE bill_no = b),
      gst_taxes = (SELECT IFNULL(SUM(gst_taxes), 0) FROM data_bill_items WHERE bill_no = b),
      line_count = (SELECT COUNT(*) FROM data_bill_items WHERE bill_no = b) WHERE bill_no = b;
  WHEN 'FLAG_RECORD' THEN
    -- mline_count carries the entry number
    INSERT INTO data_bill_entries VALUES (fn_controls_num(mline_count), b) ON DUPLICATE KEY UPDATE bill_no = b;
  WHEN 'VOID_BILL' THEN
    UPDATE data_bills SET current_status = 'VOID' WHERE bill_no = b;
    DELETE FROM data_bill_entries WHERE bill_no = b;
  WHEN 'CLEAN_TEMP' THEN DELETE FROM temp_bill_entries WHERE created_by = mcreated_by;
  WHEN 'ADDITION_TEMP' THEN INSERT IGNORE INTO temp_bill_entries VALUES (mcreated_by, b);
  WHEN 'PREVIOUS_COST' THEN
    SELECT c.record_number, c.entry_no, c.scope, c.item_code, IFNULL(f.fee_description, c.item_code) AS fee_description, c.cost, c.cost AS amount,
      1 AS quantity, ROW_NUMBER() OVER (ORDER BY c.entry_no, c.record_number) AS line_number, 'N' AS selected,
      IFNULL(m.name, '') AS bill_client, IFNULL(m.name, '') AS issued_to
      FROM temp_bill_entries t JOIN data_entry_costings c ON c.entry_no = t.entry_no LEFT JOIN cat_fees_other f ON f.fee_code = c.item_code
      LEFT JOIN data_entryheader h ON h.entry_no = c.entry_no LEFT JOIN cat_importers m ON m.code = h.importer_code
      WHERE t.created_by = mcreated_by ORDER BY c.entry_no, c.record_number;
  WHEN 'IMPORTER_DATA' THEN
    SELECT code, name, street, city, district, phone, email FROM cat_importers WHERE code = mpayment_terms;
  WHEN 'DISPLAY_LIST' THEN
    SELECT bill_no, date_created, issued_to, payment_terms, invoice_total, gst_taxes, invoice_total + gst_taxes AS grand_total, line_count, comments,
      created_by, current_status, IF(current_status = 'ACTIVE', 'REPRINT', '') AS activity
      FROM data_bills WHERE DATE(date_created) BETWEEN DATE(fn_ops_date(mstarting_date)) AND DATE(fn_ops_date(mending_date)) ORDER BY bill_no DESC;
  WHEN 'GET_VIEW' THEN
    SELECT * FROM view_data_bills WHERE bill_no = b ORDER BY line_number, record_number;
    SELECT (SELECT COUNT(*) FROM data_bill_entries WHERE bill_no = b) AS entries, IFNULL(MAX(gst_taxes), 0) AS gst_taxes,
      IFNULL(MAX(invoice_total + gst_taxes), 0) AS grand_total FROM data_bills WHERE bill_no = b;
    SELECT g AS gst_rate;
  ELSE
    -- SELECTED
    SELECT b2.bill_no, b2.date_created, b2.created_by, b2.invoice_total, b2.gst_taxes, b2.line_count, b2.payment_terms, b2.comments, b2.issued_to,
      b2.current_status, IFNULL(m.street, '') AS street, IFNULL(m.city, '') AS city, IFNULL(m.district, '') AS district, IFNULL(m.phone, '') AS phone,
      IFNULL(m.email, '') AS email
      FROM data_bills b2 LEFT JOIN cat_importers m ON m.name = b2.issued_to WHERE b2.bill_no = b;
    SELECT COUNT(*) AS entries, b AS bill_no FROM data_bill_entries WHERE bill_no = b;
    SELECT i.bill_no, i.line_number, i.quantity, i.fee_code AS item_code, i.charges AS amount, i.quantity * i.charges AS extended, i.comments,
      d.current_status, IF(d.current_status = 'ACTIVE', 'REMOVE', '') AS activity
      FROM data_bill_items i JOIN data_bills d ON d.bill_no = i.bill_no WHERE i.bill_no = b ORDER BY i.line_number;
  END CASE;
END //

CREATE OR REPLACE VIEW view_payment_statistics AS
  SELECT h.entry_no, i.entry_code, h.supplier_code, IFNULL(s.name, h.supplier_code) AS supplier, h.importer_code, IFNULL(m.name, h.importer_code) AS importer,
    i.invoice_number, i.stock_no, i.description AS item_name, i.tariff_no, i.regime_code, i.regime_code AS regime, i.cif_value, i.id_taxes, i.rrd_taxes,
    i.et_taxes, i.gst_taxes, i.excise_taxes, h.landing_charge, IFNULL(i.id_taxes, 0) + IFNULL(i.rrd_taxes, 0) + IFNULL(i.et_taxes, 0) + IFNULL(i.gst_taxes, 0) + IFNULL(i.excise_taxes, 0) AS total_taxes,
    h.payment_date, h.arrival_date, h.declaration_date, h.cargo_delivery, h.entry_assessed
  FROM data_entryheader h JOIN data_entry_items i ON i.entry_no = h.entry_no LEFT JOIN cat_suppliers s ON s.code = h.supplier_code
    LEFT JOIN cat_importers m ON m.code = h.importer_code //

CREATE OR REPLACE VIEW view_import_statistics AS
  SELECT h.entry_no, i.entry_code, IFNULL(s.name, h.supplier_code) AS supplier, h.invoice_number, IFNULL(MAX(i.purchase_order), '') AS purchase_order,
    MAX(i.regime_code) AS regime, SUM(i.cif_value) AS cif_value, SUM(IFNULL(i.id_taxes, 0)) AS id_taxes, SUM(IFNULL(i.rrd_taxes, 0)) AS rrd_taxes, SUM(IFNULL(i.et_taxes, 0)) AS et_taxes,
    SUM(IFNULL(i.gst_taxes, 0)) AS gst_taxes, SUM(IFNULL(i.excise_taxes, 0)) AS excise_taxes, h.landing_charge,
    SUM(IFNULL(i.id_taxes, 0) + IFNULL(i.rrd_taxes, 0) + IFNULL(i.et_taxes, 0) + IFNULL(i.gst_taxes, 0) + IFNULL(i.excise_taxes, 0)) AS total_taxes, h.payment_date, h.arrival_date, h.declaration_date,
    h.cargo_delivery, h.entry_assessed
  FROM data_entryheader h JOIN data_entry_items i ON i.entry_no = h.entry_no LEFT JOIN cat_suppliers s ON s.code = h.supplier_code
  GROUP BY h.entry_no, i.entry_code //

-- The Performance Report (xtraPerformance, XtraSummary) reads each date and interval without a NULL check: a date it
-- compares with the period and that is not reached yet comes as 0001-01-01 (outside any period), a date it only prints
-- (received, delivered) as text, blank when there is none, and an interval not reached yet as 0.
CREATE OR REPLACE VIEW view_data_entry_performance AS
  SELECT h.entry_no, IFNULL((SELECT MIN(entry_code) FROM data_entry_items WHERE entry_no = h.entry_no), '') AS entry_code,
    IFNULL(s.name, h.supplier_code) AS supplier, IFNULL(h.entry_assessed, TIMESTAMP '0001-01-01 00:00:00') AS assessment_date,
    h.cargo_delivery AS date_delivered, h.entry_status, h.payment_date, IFNULL(h.arrival_date, TIMESTAMP '0001-01-01 00:00:00') AS arrival_date,
    IFNULL(h.date_created, TIMESTAMP '0001-01-01 00:00:00') AS date_created, h.date_of_exit, h.declaration_date,
    IFNULL(DATE_FORMAT(h.cargo_delivery, '%m/%d/%Y'), '') AS cargo_delivery, h.entry_assessed,
    IFNULL(h.actual_dropoff, TIMESTAMP '0001-01-01 00:00:00') AS actual_dropoff, h.created_by,
    IFNULL(DATE_FORMAT(h.document_date, '%m/%d/%Y'), '') AS document_date, IFNULL(DATEDIFF(h.date_created, h.arrival_date), 0) AS interval_process,
    IFNULL(DATEDIFF(h.entry_assessed, h.actual_dropoff), 0) AS interval_approval, IFNULL(DATEDIFF(h.actual_dropoff, h.arrival_date), 0) AS interval_submission,
    IFNULL(DATEDIFF(h.cargo_delivery, h.actual_dropoff), 0) AS interval_delivery
  FROM data_entryheader h LEFT JOIN cat_suppliers s ON s.code = h.supplier_code //

CREATE OR REPLACE PROCEDURE sp_payment_statistics(moperation VARCHAR(255), mstarting_date VARCHAR(255), mending_date VARCHAR(255))
BEGIN
  SELECT COUNT(DISTINCT entry_no) AS entries, IFNULL(SUM(cif_value), 0) AS cif_value, IFNULL(SUM(total_taxes), 0) AS total_taxes
    FROM view_payment_statistics WHERE DATE(payment_date) BETWEEN DATE(fn_ops_date(mstarting_date)) AND DATE(fn_ops_date(mending_date));
  SELECT code, name FROM cat_suppliers ORDER BY name;
  SELECT code, name FROM cat_importers ORDER BY name;
  SELECT code, description FROM cat_regimes ORDER BY code;
  SELECT tariff_no, description FROM cat_tariff_book ORDER BY tariff_no;
END //

CREATE OR REPLACE PROCEDURE sp_data_consignment_note(moperation VARCHAR(255), mentry_no VARCHAR(255), mmotor_carrier VARCHAR(255), mdeparture_date VARCHAR(255),
  mcarrier_address VARCHAR(255), mdriver_name VARCHAR(255), mplate_number VARCHAR(255), mpackage_code VARCHAR(255), mconveyance_agent VARCHAR(255),
  mgoods_description TEXT, mref_number VARCHAR(255), mvoyage_number VARCHAR(255), mcarrier_country VARCHAR(255), mvessel_nationality VARCHAR(255),
  mdestination_code VARCHAR(255), mfreight_mode VARCHAR(255), mdriver_signature VARCHAR(255), magent_signature VARCHAR(255), mcarrier_signature VARCHAR(255),
  mperformed_by VARCHAR(255), mcarrier_agent VARCHAR(255))
BEGIN
  DECLARE e INT DEFAULT fn_controls_num(mentry_no);
  IF moperation IN ('ADDITION', 'MODIFY') THEN
    REPLACE INTO data_consignment_notes VALUES (e, IFNULL(mmotor_carrier, ''), fn_ops_date(mdeparture_date), IFNULL(mcarrier_address, ''),
      IFNULL(mdriver_name, ''), IFNULL(mplate_number, ''), IFNULL(mpackage_code, ''), IFNULL(mconveyance_agent, ''), mgoods_description,
      IFNULL(mref_number, ''), IFNULL(mvoyage_number, ''), IFNULL(mcarrier_country, ''), IFNULL(mvessel_nationality, ''), IFNULL(mdestination_code, ''),
      IFNULL(mfreight_mode, ''), IFNULL(NULLIF(mdriver_signature, ''), 'N'), IFNULL(NULLIF(magent_signature, ''), 'N'),
      IFNULL(NULLIF(mcarrier_signature, ''), 'N'), IFNULL(mperformed_by, ''), IFNULL(mcarrier_agent, ''), NOW());
    SELECT * FROM data_consignment_notes WHERE entry_no = e;
  ELSEIF moperation = 'REPORT' THEN
    SELECT n.*, IFNULL(p.description, n.package_code) AS package_type, IFNULL(c1.description, n.carrier_country) AS carrier_cty,
      IFNULL(c2.description, n.vessel_nationality) AS vessel_cty
      FROM data_consignment_notes n LEFT JOIN cat_packages p ON p.code = n.package_code LEFT JOIN cat_countries c1 ON c1.code = n.carrier_country
      LEFT JOIN cat_countries c2 ON c2.code = n.vessel_nationality WHERE n.entry_no = e;
    SELECT h.manifest_reference AS rotation_number, IFNULL(o.description, h.customs_office) AS customs_station, h.transaction_type AS shipment_type,
      IFNULL(s.name, '') AS supplier_name, IFNULL(s.street, '') AS supplier_street, IFNULL(s.city, '') AS supplier_city, IFNULL(s.country_code, '') AS supplier_country,
      IFNULL(m.tin_number, '') AS tin_number, IFNULL(m.street, '') AS importer_street, IFNULL(m.name, '') AS importer_name, h.loading_port,
      IFNULL(m.country_code, '') AS importer_country, h.total_fob, h.default_currency, h.insurance, h.ins_xch_currency, h.freight, h.frt_xch_currency,
      h.delivery_term
      FROM data_entryheader h LEFT JOIN cat_offices o ON o.code = h.customs_office LEFT JOIN cat_suppliers s ON s.code = h.supplier_code
      LEFT JOIN cat_importers m ON m.code = h.importer_code WHERE h.entry_no = e;
    SELECT IFNULL(SUM(packages), 0) AS packages, IFNULL(SUM(gross_weight), 0) AS gross_weight FROM data_entry_items WHERE entry_no = e;
  ELSE
    -- STARTUP
    SELECT code, description FROM cat_packages ORDER BY code;
    SELECT * FROM data_consignment_notes WHERE entry_no = e;
    SELECT IFNULL(o.description, h.customs_office) AS customs_station, h.manifest_reference
      FROM (SELECT 1 AS x) d LEFT JOIN data_entryheader h ON h.entry_no = e LEFT JOIN cat_offices o ON o.code = h.customs_office;
    SELECT m.code, m.name, m.ticker FROM (SELECT 1 AS x) d LEFT JOIN data_entryheader h ON h.entry_no = e LEFT JOIN cat_importers m ON m.code = h.importer_code;
    SELECT r.acronym FROM (SELECT 1 AS x) d LEFT JOIN data_entryheader h ON h.entry_no = e LEFT JOIN cat_declarants r ON r.code = h.declarant_code;
    SELECT IFNULL(SUM(packages), 0) AS packages FROM data_entry_items WHERE entry_no = e;
    SELECT code, description FROM cat_countries ORDER BY code;
    SELECT code, description FROM cat_consignment_destinations ORDER BY code;
    SELECT freight_mode, description FROM cat_freight_instructions ORDER BY freight_mode;
  END IF;
END //

CREATE OR REPLACE PROCEDURE sp_maintain_data_transfers(moperation VARCHAR(255), mserver_name VARCHAR(255), mdatabase_name VARCHAR(255),
  muser_name VARCHAR(255), mtable_name VARCHAR(255), mquery_string TEXT)
BEGIN
  CASE moperation
  WHEN 'MODIFY' THEN REPLACE INTO data_transfers VALUES (1, IFNULL(mserver_name, ''), IFNULL(mdatabase_name, ''), IFNULL(muser_name, ''), NOW());
  WHEN 'SAVE_QUERY' THEN
    CALL sp_controls_require(mtable_name, 'Query name');
    REPLACE INTO data_transfer_queries VALUES (mtable_name, IFNULL(mserver_name, ''), IFNULL(mdatabase_name, ''), IFNULL(muser_name, ''), mquery_string, NOW());
  WHEN 'SHOW_TABLES' THEN
    SELECT table_name AS field_name, 'N' AS selected FROM information_schema.tables WHERE table_schema = DATABASE() AND table_type = 'BASE TABLE'
      ORDER BY table_name;
  ELSE SELECT server_name, database_name, user_name FROM data_transfers WHERE record_number = 1;
  END CASE;
END //
DELIMITER ;
