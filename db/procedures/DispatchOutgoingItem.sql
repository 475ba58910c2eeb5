DELIMITER //
CREATE PROCEDURE DispatchOutgoingItem(IN pitemID INT, IN pOutgoingItemID INT, IN pdispatchedByID INT, IN pDispatcheddate DATETIME)
BEGIN
  -- a released (outgoing) package handed over: who dispatched it and when
  UPDATE outgoingpackages SET Dispatched = 1, DispatchedByID = IFNULL(pdispatchedByID, 0), DispatchedDate = IFNULL(pDispatcheddate, NOW())
  WHERE outgoingpackageID = pOutgoingItemID;
END //
DELIMITER ;
