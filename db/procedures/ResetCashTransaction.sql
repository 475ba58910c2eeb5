DELIMITER //
-- Bank/Cash Balance & Transactions, Reset ("Cash in hand balance will be set to zero"): each cash in hand item (an
-- account item named Cash) with a balance is brought to zero by one entry in the books (rule in postTransaction),
-- the item against its own account (item id 0, the whole account), so the cash in hand shows 0 while the account and
-- the reports keep the money; the entry is its own record, keyed CASHRESET-<transactionID>.
CREATE PROCEDURE ResetCashTransaction()
BEGIN
  DECLARE done INT DEFAULT 0;
  DECLARE vItem, vAccount, vCurrency INT;
  DECLARE vBalance DECIMAL(16,2);
  DECLARE cur CURSOR FOR
    SELECT ai.accountItemId, ai.accountid, a.CurrencyID, ai.accountItemBalance
    FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid
    WHERE ai.accountItemName = 'Cash' AND ai.accountItemBalance <> 0;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET done = 1;
  OPEN cur;
  items: LOOP
    FETCH cur INTO vItem, vAccount, vCurrency, vBalance;
    IF done THEN LEAVE items; END IF;
    IF vBalance > 0 THEN
      CALL postTransaction('', vBalance, NOW(), 'CASH IN HAND RESET TO ZERO', vAccount, 0, 0, vAccount, vItem, 0, vCurrency, 0, '');
    ELSE
      CALL postTransaction('', -vBalance, NOW(), 'CASH IN HAND RESET TO ZERO', vAccount, vItem, 0, vAccount, 0, 0, vCurrency, 0, '');
    END IF;
    UPDATE transactions SET EntryKey = CONCAT('CASHRESET-', transactionID) WHERE transactionID = LAST_INSERT_ID() AND EntryKey = '';
    -- a lookup in postTransaction that finds no row (the item id 0) raises NOT FOUND here too: only the cursor ends the loop
    SET done = 0;
  END LOOP;
  CLOSE cur;
END //
DELIMITER ;
