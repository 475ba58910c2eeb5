DELIMITER //
CREATE PROCEDURE ApproveRequest(IN pItemRequestid INT, IN pRequestStatusDate DATETIME, IN pItemRequestStatus VARCHAR(50))
BEGIN
  UPDATE itemrequests SET ItemRequestStatus = IFNULL(pItemRequestStatus, 'APPROVED'), StatusDate = IFNULL(pRequestStatusDate, NOW()) WHERE ItemRequestid = pItemRequestid;
END //
DELIMITER ;
