DELIMITER //
CREATE PROCEDURE DeleteItemIssue(IN pItemIssueID INT)
BEGIN
  -- an issued line taken back: its quantity returns to the store and to what its request still needs
  UPDATE inventory i INNER JOIN stockissuedetails t ON t.ProductItemID = i.ProductItemID AND t.StoreID = i.StoreID
  SET i.Qty = i.Qty + t.quantity WHERE t.ItemTransferid = pItemIssueID;
  UPDATE itemrequestdetails d INNER JOIN itemrequests r ON r.ItemRequestid = d.ItemRequestID
    INNER JOIN stockissuedetails t ON t.RequestNo = r.ItemRequestNumber AND t.ProductItemID = d.productitemid
  SET d.QtyIssued = GREATEST(d.QtyIssued - t.quantity, 0) WHERE t.ItemTransferid = pItemIssueID AND t.RequestNo <> '';
  DELETE FROM stockissuedetails WHERE ItemTransferid = pItemIssueID;
END //
DELIMITER ;
