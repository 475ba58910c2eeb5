DELIMITER //
CREATE PROCEDURE selectItemRequestDetails(IN pItemRequestID INT)
BEGIN
  SELECT d.ItemRequestDetailID, d.ItemRequestID, d.QtyIssued, d.QtyRequested, d.WorksOrderNo, IFNULL(p.chargename, '') chargename, d.productitemid,
    IFNULL(u.chargeunitmeasure, '') unitMeasure
  FROM itemrequestdetails d
    LEFT JOIN productitems p ON p.ProductItemID = d.productitemid
    LEFT JOIN chargeunitmeasures u ON u.chargeunitmeasureid = p.UnitMeasureId
  WHERE d.ItemRequestID = pItemRequestID
  ORDER BY d.ItemRequestDetailID;
END //
DELIMITER ;
