DELIMITER //
-- Pays a shipper back (part of) its credit on a master: listed (shippingagentrefundpayments) and taken off the credit
-- (shippercredits). The money paid out reaches the books (rule in postTransaction) as 'SHPREF-<refundpaymentid>': the
-- income item the deposit credited (see addshippercreditpayment) is debited and the bank picked (a cheque) or the
-- Petty Cash item credited.
CREATE PROCEDURE addshippingagentrefundpayment(IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN pshippingagentid INT,
  IN puserid INT, IN pchequenumber VARCHAR(50), IN pcredit DECIMAL(16,2), IN pmasterid INT, IN pbankid INT)
BEGIN
  DECLARE vid, vBank, vDrAcc, vDrItem, vCrAcc, vCrItem INT DEFAULT 0;
  SET vBank = IF(ppaymentmode = 'Cheque', IFNULL(pbankid, 0), 0);
  INSERT INTO shippingagentrefundpayments (shippingagentid, masterid, amountpaid, datepaid, paymentmode, chequenumber, bankid, userid)
  VALUES (pshippingagentid, IFNULL(pmasterid, 0), IFNULL(pamountpaid, 0), IFNULL(pdatepaid, NOW()), IFNULL(ppaymentmode, ''), IFNULL(pchequenumber, ''), vBank, IFNULL(puserid, 0));
  SET vid = LAST_INSERT_ID();
  UPDATE shippercredits SET credit = credit - IFNULL(pcredit, 0) WHERE masterid = pmasterid AND shippingagentid = pshippingagentid;
  IF vBank > 0 THEN
    SELECT AccountID, AccountItemID INTO vCrAcc, vCrItem FROM banks WHERE bankid = vBank;
  ELSE
    SELECT ai.accountid, ai.accountItemId INTO vCrAcc, vCrItem FROM accountitems ai WHERE ai.accountItemName = 'Petty Cash' ORDER BY ai.accountItemId LIMIT 1;
  END IF;
  SELECT c.accountID, c.accountItemID INTO vDrAcc, vDrItem FROM shipperinvoices si JOIN shipperinvoicedetails d ON d.invoiceid = si.shipperinvoiceid
    JOIN charges c ON c.chargeid = d.chargeid
  WHERE si.oceanmasterid = pmasterid AND si.shipperid = pshippingagentid AND c.accountItemID > 0 ORDER BY d.shipperinvoicedetailid LIMIT 1;
  IF vDrItem = 0 THEN
    SELECT ai.accountid, ai.accountItemId INTO vDrAcc, vDrItem FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid
    WHERE a.accountType = 'Income' ORDER BY a.accountid, ai.accountItemId LIMIT 1;
  END IF;
  CALL postTransaction(CONCAT('SHPREF-', vid), pamountpaid, pdatepaid, CONCAT('SHIPPER REFUND ',
    IFNULL((SELECT BillOfLading FROM oceanmasters WHERE oceanmasterid = pmasterid), ''), ' ',
    IFNULL((SELECT shippingagentname FROM shippingagents WHERE shippingagentid = pshippingagentid), '')), vDrAcc, vDrItem, 0, vCrAcc, vCrItem, vBank, 0, puserid, pchequenumber);
END //
DELIMITER ;
