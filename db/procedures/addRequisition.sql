DELIMITER //
CREATE PROCEDURE addRequisition(IN puserid INT, IN pOldRequestID INT, IN pDeptID INT, OUT pItemRequestID INT, OUT pItemRequestNumber VARCHAR(50))
BEGIN
  INSERT INTO itemrequests (userid, deptID, ItemRequestDate) VALUES (IFNULL(puserid, 0), IFNULL(pDeptID, 0), NOW());
  SET pItemRequestID = LAST_INSERT_ID();
  SET pItemRequestNumber = CONCAT('REQ', LPAD(pItemRequestID, 5, '0'));
  UPDATE itemrequests SET ItemRequestNumber = pItemRequestNumber WHERE ItemRequestid = pItemRequestID;
END //
DELIMITER ;
