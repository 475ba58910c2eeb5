DELIMITER //
CREATE PROCEDURE SelectItemRunningTotalBalances(IN pChargeID INT, IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- An item's stock as at the end of the range, a row per store: all that came in (opening balances, receipts: Dr) and went
  -- out (issues: Cr) up to that day, and the balance left.
  SELECT pdateto datepaid, '' SRA, IFNULL(l.locationname, '') Entity, CAST(SUM(m.Dr) AS SIGNED) Dr, CAST(SUM(m.Cr) AS SIGNED) Cr,
    CAST(SUM(m.Dr - m.Cr) AS SIGNED) Balance, p.chargename ItemName, p.ProductCode ItemCode
  FROM (SELECT StoreID, Qty Dr, 0 Cr FROM stockreceipts WHERE ProductItemID = pChargeID AND DATE(TransactionDate) <= pdateto
        UNION ALL
        SELECT StoreID, 0, quantity FROM stockissuedetails WHERE ProductItemID = pChargeID AND DATE(DateIssued) <= pdateto) m
    INNER JOIN productitems p ON p.ProductItemID = pChargeID
    LEFT JOIN payrolllocations l ON l.locationid = m.StoreID
  GROUP BY m.StoreID, l.locationname, p.chargename, p.ProductCode
  ORDER BY l.locationname;
END //
DELIMITER ;
