DELIMITER //
CREATE PROCEDURE calculateInventoryMetrics(IN pPeriod INT)
BEGIN
  -- each store's item: the average monthly quantity issued from that store over the last pPeriod
  -- months (stockissuedetails), and the most stock to hold, enough for the period at that rate
  UPDATE inventory i
    LEFT JOIN (SELECT t.StoreID, t.ProductItemID, SUM(t.quantity) issued
               FROM stockissuedetails t
               WHERE t.DateIssued >= DATE_SUB(CURDATE(), INTERVAL GREATEST(IFNULL(pPeriod, 0), 1) MONTH)
               GROUP BY t.StoreID, t.ProductItemID) s ON s.StoreID = i.StoreID AND s.ProductItemID = i.ProductItemID
  SET i.AvgMthlyIssue = IFNULL(s.issued, 0) / GREATEST(IFNULL(pPeriod, 0), 1),
      i.MaxStockQty = IFNULL(s.issued, 0);
END //
DELIMITER ;
