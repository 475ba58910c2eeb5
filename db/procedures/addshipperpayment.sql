DELIMITER //
-- A shipper's payment on a shipper invoice: listed (shipperpayments, receipt SRC<id>) and added, with the part taken
-- from the shipper's credit (pPrevdeposit; the screen then sets the credit left with editshippingagentcredit), to
-- the invoice's amount paid. The money received reaches the books (rule in postTransaction) as 'SHPPAY-<paymentid>':
-- the item paid into is debited (a cheque: the bank picked; else by pCashSave: 'Bank' the bank picked, 'PettyCash'
-- the Petty Cash item, otherwise the Cash item) and the income item of the invoice's first charge credited (else the
-- first income item). A deposit applied moves no money: it reached the books when it was paid (addshippercreditpayment).
CREATE PROCEDURE addshipperpayment(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN pamountdue DECIMAL(16,2), IN ppaymentmode VARCHAR(50),
  IN puserid INT, IN pinvoiceid INT, IN pchequeNumber VARCHAR(50), IN pBank VARCHAR(150), IN pPrevdeposit DECIMAL(16,2), IN pCashSave VARCHAR(50),
  IN pbankIntoCheque INT, IN pbankIntoCash INT, IN pNotes VARCHAR(500))
BEGIN
  DECLARE vid, vShipper, vCur, vBank, vDrAcc, vDrItem, vCrAcc, vCrItem INT DEFAULT 0;
  DECLARE vDesc VARCHAR(300) DEFAULT '';
  SELECT si.shipperid, si.CurrencyId, CONCAT(si.invoicenumber, ' ', IFNULL(sa.shippingagentname, '')) INTO vShipper, vCur, vDesc
    FROM shipperinvoices si LEFT JOIN shippingagents sa ON sa.shippingagentid = si.shipperid WHERE si.shipperinvoiceid = pinvoiceid;
  SET vBank = IF(ppaymentmode = 'Cheque', IFNULL(pbankIntoCheque, 0), IF(pCashSave = 'Bank', IFNULL(pbankIntoCash, 0), 0));
  INSERT INTO shipperpayments (invoiceid, shipperid, amountdue, amountpaid, PrevDeposit, datepaid, paymentmode, chequenumber, bank, CashSave, bankid, notes, userid)
  VALUES (pinvoiceid, vShipper, IFNULL(pamountdue, 0), IFNULL(pamountpaid, 0), IFNULL(pPrevdeposit, 0), IFNULL(pdatepaid, NOW()), IFNULL(ppaymentmode, ''),
    IFNULL(pchequeNumber, ''), IFNULL(pBank, ''), IFNULL(pCashSave, ''), vBank, IFNULL(pNotes, ''), IFNULL(puserid, 0));
  SET vid = LAST_INSERT_ID();
  UPDATE shipperpayments SET receiptnumber = CONCAT('SRC', LPAD(vid, 6, '0')) WHERE paymentid = vid;
  UPDATE shipperinvoices SET totalamountpaid = totalamountpaid + IFNULL(pamountpaid, 0) + IFNULL(pPrevdeposit, 0) WHERE shipperinvoiceid = pinvoiceid;
  IF vBank > 0 THEN
    SELECT AccountID, AccountItemID INTO vDrAcc, vDrItem FROM banks WHERE bankid = vBank;
  ELSE
    SELECT ai.accountid, ai.accountItemId INTO vDrAcc, vDrItem FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid
    WHERE ai.accountItemName = IF(pCashSave = 'PettyCash', 'Petty Cash', 'Cash') ORDER BY a.CurrencyID = vCur DESC, ai.accountItemId LIMIT 1;
  END IF;
  SELECT c.accountID, c.accountItemID INTO vCrAcc, vCrItem FROM shipperinvoicedetails d JOIN charges c ON c.chargeid = d.chargeid
  WHERE d.invoiceid = pinvoiceid AND c.accountItemID > 0 ORDER BY d.shipperinvoicedetailid LIMIT 1;
  IF vCrItem = 0 THEN
    SELECT ai.accountid, ai.accountItemId INTO vCrAcc, vCrItem FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid
    WHERE a.accountType = 'Income' ORDER BY a.CurrencyID = vCur DESC, a.accountid, ai.accountItemId LIMIT 1;
  END IF;
  CALL postTransaction(CONCAT('SHPPAY-', vid), pamountpaid, pdatepaid, CONCAT('SHIPPER PAYMENT ', vDesc), vDrAcc, vDrItem, vBank, vCrAcc, vCrItem, 0,
    vCur, puserid, pchequeNumber);
END //
DELIMITER ;
