DELIMITER $$
CREATE PROCEDURE editPromotion(IN pPromotionId INT, IN pEmployeeId INT, IN pDatePromoted DATE, IN pNewPositionId INT, IN pOldPositionId INT)
BEGIN
  UPDATE employeepromotions SET EmployeeId = pEmployeeId, DatePromoted = pDatePromoted, NewPositionId = IFNULL(pNewPositionId, 0), OldPositionId = IFNULL(pOldPositionId, 0) WHERE PromotionId = pPromotionId;
END$$
DELIMITER ;
