DELIMITER $$
CREATE PROCEDURE editemployeeposition(IN pemployeepositionid INT, IN pemployeeposition VARCHAR(100), IN pDeliveryClerk TINYINT(1), IN pReleaseClerk TINYINT(1))
BEGIN
  UPDATE employeepositions SET employeeposition = pemployeeposition, DeliveryClerk = IFNULL(pDeliveryClerk, 0), ReleaseClerk = IFNULL(pReleaseClerk, 0) WHERE employeepositionid = pemployeepositionid;
END$$
DELIMITER ;
