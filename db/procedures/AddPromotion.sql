DELIMITER $$
CREATE PROCEDURE AddPromotion(IN pEmployeeId INT, IN pDatePromoted DATE, IN pNewPositionId INT, IN pOldPositionId INT)
BEGIN
  INSERT INTO employeepromotions (EmployeeId, DatePromoted, NewPositionId, OldPositionId) VALUES (pEmployeeId, pDatePromoted, IFNULL(pNewPositionId, 0), IFNULL(pOldPositionId, 0));
END$$
DELIMITER ;
