DELIMITER //
CREATE PROCEDURE deleteItemRequest(IN pItemRequestid INT)
BEGIN
  DELETE FROM itemrequestdetails WHERE ItemRequestID = pItemRequestid;
  DELETE FROM itemrequests WHERE ItemRequestid = pItemRequestid;
END //
DELIMITER ;
