DELIMITER //
-- The period's movement on one account item month by month: its debits (ExpAmountPaid) and credits (IncAmountPaid).
CREATE PROCEDURE selectAccountItemMonthlySummaryDetails(IN pdatefrom DATE, IN pdateto DATE, IN pAccItemID INT)
BEGIN
  SELECT IFNULL(ai.accountItemName, a.accountName) ChargeName, a.accountType AccountType, MIN(DATE(l.transDate)) DatePaid, DATE_FORMAT(MIN(l.transDate), '%b %Y') MonthPaid,
    SUM(l.Dr - l.Cr) amountpaid, a.accountName AccountName, EXTRACT(YEAR_MONTH FROM l.transDate) MonthID, SUM(l.Dr) ExpAmountPaid, SUM(l.Cr) IncAmountPaid
  FROM vwtransactionlines l
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE l.accountItemId = pAccItemID AND DATE(l.transDate) BETWEEN pdatefrom AND pdateto
  GROUP BY EXTRACT(YEAR_MONTH FROM l.transDate), a.accountType, a.accountName, ai.accountItemName
  ORDER BY MonthID, ChargeName;
END //
DELIMITER ;
