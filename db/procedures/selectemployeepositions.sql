DELIMITER $$
CREATE PROCEDURE selectemployeepositions()
BEGIN
  SELECT employeepositionid, employeeposition, DeliveryClerk, ReleaseClerk FROM employeepositions ORDER BY employeeposition;
END$$
DELIMITER ;
