DELIMITER //
-- HOW AN INVOICE REACHES THE BOOKS (rule in postTransaction), as 'INV-<clientinvoiceid>': each line debits the receivable
-- the invoice raises (clientinvoices.DrAccountID/DrAccountItemID, picked on the invoice screen) and credits the income item
-- of its charge (charges.accountID/accountItemID) with its amount; its tax and levy credit the item of the first tax (levy)
-- entry of the line's tax table, or the charge's item where the table has none. Every procedure that saves an invoice or one
-- of its lines CALLs this last: what the invoice posted before is taken back and all its lines are posted again, so an edit
-- moves the entry and an invoice left without lines (deleted) keeps none.
CREATE PROCEDURE postClientInvoice(IN pinvoiceid INT)
BEGIN
  DECLARE done INT DEFAULT 0;
  DECLARE vAmt, vTax, vLevy DECIMAL(16,2);
  DECLARE vAcc, vItem, vTaxAcc, vTaxItem, vLevyAcc, vLevyItem INT;
  DECLARE vCharge VARCHAR(150);
  DECLARE vNo VARCHAR(50) DEFAULT CONCAT('INV-', pinvoiceid);
  DECLARE invlines CURSOR FOR
    SELECT d.chargeamount, d.chargetax, d.chargeLevy, IFNULL(c.accountID, 0), IFNULL(c.accountItemID, 0), IFNULL(c.chargename, d.DetailDescription),
      IFNULL((SELECT t.accountID FROM taxTableEntrys t WHERE t.taxTableID = d.TaxTableID AND t.Levy = 0 AND t.accountItemID > 0 ORDER BY t.taxID LIMIT 1), IFNULL(c.accountID, 0)),
      IFNULL((SELECT t.accountItemID FROM taxTableEntrys t WHERE t.taxTableID = d.TaxTableID AND t.Levy = 0 AND t.accountItemID > 0 ORDER BY t.taxID LIMIT 1), IFNULL(c.accountItemID, 0)),
      IFNULL((SELECT t.accountID FROM taxTableEntrys t WHERE t.taxTableID = d.TaxTableID AND t.Levy = 1 AND t.accountItemID > 0 ORDER BY t.taxID LIMIT 1), IFNULL(c.accountID, 0)),
      IFNULL((SELECT t.accountItemID FROM taxTableEntrys t WHERE t.taxTableID = d.TaxTableID AND t.Levy = 1 AND t.accountItemID > 0 ORDER BY t.taxID LIMIT 1), IFNULL(c.accountItemID, 0))
    FROM clientinvoicedetails d LEFT JOIN charges c ON c.chargeid = d.chargeid
    WHERE d.invoiceid = pinvoiceid ORDER BY d.invoicedetailid;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET done = 1;
  CALL unpostTransactions(vNo);
  SELECT i.DrAccountID, i.DrAccountItemID, i.freightcurrencyid, i.invoicedate, i.userid, CONCAT(i.invoicenumber, ' ', IFNULL(cl.clientname, ''))
    INTO @invDrAcc, @invDrItem, @invCur, @invDate, @invUser, @invDesc
    FROM clientinvoices i LEFT JOIN clients cl ON cl.ClientId = i.clientid WHERE i.clientinvoiceid = pinvoiceid;
  OPEN invlines;
  posting: LOOP
    FETCH invlines INTO vAmt, vTax, vLevy, vAcc, vItem, vCharge, vTaxAcc, vTaxItem, vLevyAcc, vLevyItem;
    IF done THEN LEAVE posting; END IF;
    CALL postTransaction(vNo, vAmt, @invDate, CONCAT('INVOICE ', @invDesc, ' ', vCharge), @invDrAcc, @invDrItem, 0, vAcc, vItem, 0, @invCur, @invUser, '');
    CALL postTransaction(vNo, vTax, @invDate, CONCAT('INVOICE TAX ', @invDesc, ' ', vCharge), @invDrAcc, @invDrItem, 0, vTaxAcc, vTaxItem, 0, @invCur, @invUser, '');
    CALL postTransaction(vNo, vLevy, @invDate, CONCAT('INVOICE LEVY ', @invDesc, ' ', vCharge), @invDrAcc, @invDrItem, 0, vLevyAcc, vLevyItem, 0, @invCur, @invUser, '');
  END LOOP;
  CLOSE invlines;
END //
DELIMITER ;
