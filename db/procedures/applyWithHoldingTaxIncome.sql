DELIMITER //
-- Invoice List, Apply WHT: the withholding tax of an invoice saved without it. The screen hands over only the invoice, its
-- client and the user, so the tax is worked out as the invoice screen works it per line: each "c" line's amount at its
-- charge's withholding rate (charges.wht, the charge screen's "Withholding %"). As with Receive Payments' Apply
-- Withholding Tax (applyInvoiceWithHoldingTax) it counts as paid on the invoice (WHT, totalamountpaid) and reaches the
-- books as WHT-<invoiceid> (postTransaction): the withholding tax account of the invoice's currency (the accounts Receive
-- Payments offers, SelectWithholdingAccountsByCurrencyId) debited, the receivable the invoice raised credited; the client
-- is kept as a withholding client. ReverseInvoiceWithHoldingTax takes it back. No rated line: nothing changes.
CREATE PROCEDURE applyWithHoldingTaxIncome(IN pinvoiceid INT, IN pClientID INT, IN pUserID INT)
BEGIN
  DECLARE vWHT DECIMAL(16,2) DEFAULT 0;
  DECLARE vAcc, vItem INT DEFAULT NULL;
  SELECT ROUND(IFNULL(SUM(d.chargeamount * c.wht / 100), 0), 2) INTO vWHT
    FROM clientinvoicedetails d JOIN charges c ON c.chargeid = d.chargeid WHERE d.invoiceid = pinvoiceid AND d.chargetype = 'c';
  IF vWHT > 0 THEN
    SELECT a.accountid, ai.accountItemId INTO vAcc, vItem
      FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
      WHERE a.CurrencyID = (SELECT freightcurrencyid FROM clientinvoices WHERE clientinvoiceid = pinvoiceid) AND a.accountName LIKE '%Withholding%'
      ORDER BY a.accountName, ai.accountItemName LIMIT 1;
    IF vItem IS NULL THEN
      SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'There is no withholding tax account in the invoice currency';
    END IF;
    UPDATE clientinvoices SET WHT = WHT + vWHT, totalamountpaid = totalamountpaid + vWHT WHERE clientinvoiceid = pinvoiceid;
    CALL InsertWithholdingTaxClient(pClientID);
    SELECT DrAccountID, DrAccountItemID, freightcurrencyid, CONCAT('WITHHOLDING TAX ', invoicenumber) INTO @whtCrAcc, @whtCrItem, @whtCur, @whtDesc
      FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
    CALL postTransaction(CONCAT('WHT-', pinvoiceid), vWHT, NOW(), @whtDesc, vAcc, vItem, 0, @whtCrAcc, @whtCrItem, 0, @whtCur, pUserID, '');
  END IF;
END //
DELIMITER ;
