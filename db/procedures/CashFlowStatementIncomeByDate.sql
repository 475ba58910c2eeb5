DELIMITER //
-- The income of the period received in money: income lines whose entry's other side is a bank, cash or petty cash item.
CREATE PROCEDURE CashFlowStatementIncomeByDate(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT a.accountType AccType, a.accountName AccName, IFNULL(ai.accountItemName, '') accItemName, SUM(l.Dr) Dr, SUM(l.Cr) Cr, SUM(l.Dr) - SUM(l.Cr) NetBalance,
    a.accountType AccountType, IFNULL(ai.accountItemName, a.accountName) AccItem
  FROM vwtransactionlines l
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE DATE(l.transDate) BETWEEN pdate1 AND pdate2 AND a.accountType = 'Income'
    AND EXISTS (SELECT 1 FROM vwtransactionlines o LEFT JOIN accountitems oi ON oi.accountItemId = o.accountItemId
      WHERE o.transactionID = l.transactionID AND (o.Dr - o.Cr) * (l.Dr - l.Cr) < 0 AND (o.bankid <> 0 OR oi.accountItemName IN ('Checking Account', 'Cash', 'Petty Cash')))
  GROUP BY a.accountType, a.accountName, ai.accountItemName
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
