DELIMITER //
CREATE PROCEDURE ApproveItemRequest(IN pItemRequestID INT, IN pDateApproved DATETIME)
BEGIN
  UPDATE itemrequests SET ItemRequestStatus = 'APPROVED', StatusDate = IFNULL(pDateApproved, NOW()) WHERE ItemRequestid = pItemRequestID;
END //
DELIMITER ;
