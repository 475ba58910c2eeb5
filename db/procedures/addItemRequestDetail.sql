DELIMITER //
CREATE PROCEDURE addItemRequestDetail(IN pproductitemid INT, IN pItemRequestID INT, IN pItemRequestDetailID INT, IN pOldReqID INT, IN pWorksOrderNo VARCHAR(100),
  IN pQty DECIMAL(16,2))
BEGIN
  -- a line of this request is updated; a new line, or one copied from another request, is added
  IF IFNULL(pItemRequestDetailID, 0) <> 0 AND IFNULL(pOldReqID, 0) = 0
     AND EXISTS (SELECT 1 FROM itemrequestdetails WHERE ItemRequestDetailID = pItemRequestDetailID AND ItemRequestID = pItemRequestID) THEN
    UPDATE itemrequestdetails SET productitemid = IFNULL(pproductitemid, 0), WorksOrderNo = IFNULL(pWorksOrderNo, ''), QtyRequested = IFNULL(pQty, 0)
    WHERE ItemRequestDetailID = pItemRequestDetailID;
  ELSE
    INSERT INTO itemrequestdetails (ItemRequestID, productitemid, QtyRequested, WorksOrderNo)
    VALUES (pItemRequestID, IFNULL(pproductitemid, 0), IFNULL(pQty, 0), IFNULL(pWorksOrderNo, ''));
  END IF;
END //
DELIMITER ;
