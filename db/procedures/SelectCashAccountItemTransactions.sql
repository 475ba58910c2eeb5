DELIMITER //
-- Cash Statement: the lines of the books on one cash account item in the period, with its balance running from what it
-- held before (as selectAccountTransactionsItems lists an item's lines).
CREATE PROCEDURE SelectCashAccountItemTransactions(IN pAccItemID INT, IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  CALL selectAccountTransactionsItems(pdatefrom, pdateto, pAccItemID, 0);
END //
DELIMITER ;
