DELIMITER //
CREATE PROCEDURE SelectItemRunningTotals(IN pChargeID INT, IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- An item's movement ledger over all stores: what came in (opening balances, receipts: Dr) and went out (issues: Cr) in the
  -- range, each row with the balance after it, starting from the balance brought forward from before the range.
  WITH moves AS (
    SELECT r.TransactionDate datepaid, r.SRANo SRA,
      IF(r.Orderid = 0, 'OPENING BALANCE', IFNULL(s.Suppliername, '')) Entity, r.Qty Dr, 0 Cr, 0 kind, r.receiptID id
    FROM stockreceipts r LEFT JOIN purchaseorders o ON o.Orderid = r.Orderid
      LEFT JOIN suppliers s ON s.SupplierId = IF(r.SupplierID = 0, o.SupplierID, r.SupplierID)
    WHERE r.ProductItemID = pChargeID
    UNION ALL
    SELECT t.DateIssued, t.SIV, TRIM(CONCAT_WS(' ', IFNULL(e.employeename, ''), IFNULL(e.employeelastname, ''), IF(t.employeeID = 0, IFNULL(d.deptname, ''), ''))),
      0, t.quantity, 1, t.ItemTransferid
    FROM stockissuedetails t LEFT JOIN employees e ON e.employeeid = t.employeeID LEFT JOIN payrolldepts d ON d.deptid = t.deptID
    WHERE t.ProductItemID = pChargeID),
  bf AS (SELECT IFNULL(SUM(Dr - Cr), 0) qty, COUNT(*) n FROM moves WHERE DATE(datepaid) < pdatefrom)
  SELECT x.datepaid, x.SRA, x.Entity, CAST(x.Dr AS SIGNED) Dr, CAST(x.Cr AS SIGNED) Cr,
    CAST((SELECT qty FROM bf) + SUM(x.Dr - x.Cr) OVER (ORDER BY x.seq, x.datepaid, x.kind, x.id) AS SIGNED) Balance,
    (SELECT chargename FROM productitems WHERE ProductItemID = pChargeID) ItemName
  FROM (SELECT 0 seq, pdatefrom datepaid, '' SRA, 'BALANCE B/F' Entity, 0 Dr, 0 Cr, 0 kind, 0 id FROM bf WHERE n > 0
        UNION ALL
        SELECT 1, datepaid, SRA, Entity, Dr, Cr, kind, id FROM moves WHERE DATE(datepaid) BETWEEN pdatefrom AND pdateto) x
  ORDER BY x.seq, x.datepaid, x.kind, x.id;
END //
DELIMITER ;
