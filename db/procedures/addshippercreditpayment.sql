DELIMITER //
-- A deposit a shipper pays ahead on a master BL (pmasterBL): listed (shippercreditpayments) and added to the shipper's
-- credit on that master (shippercredits), which AcceptShiperPayment uses against the master's invoice and ShipperRefunds
-- pays back. The money reaches the books (rule in postTransaction) as 'SHPDEP-<creditpaymentid>': the item paid into is
-- debited (see addshipperpayment) and the income item of the first charge billed to the shipper on the master credited
-- (else the first income item); a refund (addshippingagentrefundpayment) takes it back.
CREATE PROCEDURE addshippercreditpayment(IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN pshipperid INT, IN puserid INT,
  IN pchequeNumber VARCHAR(50), IN pBank VARCHAR(150), IN pmasterBL VARCHAR(100), IN pCashSave VARCHAR(50), IN pbankIntoCheque INT, IN pbankIntoCash INT)
BEGIN
  DECLARE vid, vMaster, vBank, vDrAcc, vDrItem, vCrAcc, vCrItem INT DEFAULT 0;
  SELECT oceanmasterid INTO vMaster FROM oceanmasters WHERE BillOfLading = TRIM(pmasterBL) ORDER BY oceanmasterid DESC LIMIT 1;
  SET vBank = IF(ppaymentmode = 'Cheque', IFNULL(pbankIntoCheque, 0), IF(pCashSave = 'Bank', IFNULL(pbankIntoCash, 0), 0));
  INSERT INTO shippercreditpayments (shippingagentid, masterid, creditamount, creditdatepaid, creditpaymode, chequenumber, bank, CashSave, bankid, credituserid)
  VALUES (pshipperid, vMaster, IFNULL(pamountpaid, 0), IFNULL(pdatepaid, NOW()), IFNULL(ppaymentmode, ''), IFNULL(pchequeNumber, ''), IFNULL(pBank, ''),
    IFNULL(pCashSave, ''), vBank, IFNULL(puserid, 0));
  SET vid = LAST_INSERT_ID();
  UPDATE shippercredits SET credit = credit + IFNULL(pamountpaid, 0) WHERE masterid = vMaster AND shippingagentid = pshipperid;
  IF ROW_COUNT() = 0 THEN
    INSERT INTO shippercredits (masterid, shippingagentid, credit) VALUES (vMaster, pshipperid, IFNULL(pamountpaid, 0));
  END IF;
  IF vBank > 0 THEN
    SELECT AccountID, AccountItemID INTO vDrAcc, vDrItem FROM banks WHERE bankid = vBank;
  ELSE
    SELECT ai.accountid, ai.accountItemId INTO vDrAcc, vDrItem FROM accountitems ai
    WHERE ai.accountItemName = IF(pCashSave = 'PettyCash', 'Petty Cash', 'Cash') ORDER BY ai.accountItemId LIMIT 1;
  END IF;
  SELECT c.accountID, c.accountItemID INTO vCrAcc, vCrItem FROM shipperinvoices si JOIN shipperinvoicedetails d ON d.invoiceid = si.shipperinvoiceid
    JOIN charges c ON c.chargeid = d.chargeid
  WHERE si.oceanmasterid = vMaster AND si.shipperid = pshipperid AND c.accountItemID > 0 ORDER BY d.shipperinvoicedetailid LIMIT 1;
  IF vCrItem = 0 THEN
    SELECT ai.accountid, ai.accountItemId INTO vCrAcc, vCrItem FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid
    WHERE a.accountType = 'Income' ORDER BY a.accountid, ai.accountItemId LIMIT 1;
  END IF;
  CALL postTransaction(CONCAT('SHPDEP-', vid), pamountpaid, pdatepaid, CONCAT('SHIPPER DEPOSIT ', IFNULL(pmasterBL, ''), ' ',
    IFNULL((SELECT shippingagentname FROM shippingagents WHERE shippingagentid = pshipperid), '')), vDrAcc, vDrItem, vBank, vCrAcc, vCrItem, 0, 0, puserid, pchequeNumber);
END //
DELIMITER ;
