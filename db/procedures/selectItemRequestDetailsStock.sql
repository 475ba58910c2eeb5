DELIMITER //
CREATE PROCEDURE selectItemRequestDetailsStock(IN pItemRequestID INT)
BEGIN
  -- what is still to give of each line, and how much of it the stores can give now
  SELECT d.ItemRequestDetailID, d.ItemRequestID, d.QtyRequested, d.QtyIssued, d.WorksOrderNo, IFNULL(p.chargename, '') chargename, d.productitemid,
    IFNULL(st.Qty, 0) QtyInStock, IFNULL(st.Qty, 0) StoreQty,
    LEAST(GREATEST(d.QtyRequested - d.QtyIssued, 0), GREATEST(IFNULL(st.Qty, 0), 0)) QtyToIssue,
    GREATEST(d.QtyRequested - d.QtyIssued - GREATEST(IFNULL(st.Qty, 0), 0), 0) QtyToBid
  FROM itemrequestdetails d
    LEFT JOIN productitems p ON p.ProductItemID = d.productitemid
    LEFT JOIN (SELECT ProductItemID, SUM(Qty) Qty FROM inventory GROUP BY ProductItemID) st ON st.ProductItemID = d.productitemid
  WHERE d.ItemRequestID = pItemRequestID
  ORDER BY d.ItemRequestDetailID;
END //
DELIMITER ;
