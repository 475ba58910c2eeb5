DELIMITER //
CREATE PROCEDURE selectItemRequestDetailsNew(IN pItemRequestID INT)
BEGIN
  -- a request's lines, copied into a new request (List Requests > new request with the qty to bid)
  SELECT d.ItemRequestDetailID, d.ItemRequestID, d.QtyIssued, d.QtyRequested, d.WorksOrderNo, IFNULL(p.chargename, '') chargename, d.productitemid
  FROM itemrequestdetails d
    LEFT JOIN productitems p ON p.ProductItemID = d.productitemid
  WHERE d.ItemRequestID = pItemRequestID
  ORDER BY d.ItemRequestDetailID;
END //
DELIMITER ;
