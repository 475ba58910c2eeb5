DELIMITER $$
CREATE PROCEDURE addemployeeposition(IN pemployeeposition VARCHAR(100), IN pDeliveryClerk TINYINT(1), IN pReleaseClerk TINYINT(1))
BEGIN
  INSERT INTO employeepositions (employeeposition, DeliveryClerk, ReleaseClerk) VALUES (pemployeeposition, IFNULL(pDeliveryClerk, 0), IFNULL(pReleaseClerk, 0));
END$$
DELIMITER ;
