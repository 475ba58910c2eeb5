DELIMITER //
CREATE PROCEDURE deletepayrollSSTiers(IN ptierID INT)
BEGIN
  DELETE FROM payrollsstierss WHERE tierID = ptierID;
END //
DELIMITER ;
