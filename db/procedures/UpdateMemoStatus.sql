DELIMITER //
CREATE PROCEDURE UpdateMemoStatus(IN pmemoid INT, IN pStatus VARCHAR(30), IN pEmployeeID INT)
BEGIN
  UPDATE memos SET memostatus = pStatus WHERE memoid = pmemoid;
END //
DELIMITER ;
