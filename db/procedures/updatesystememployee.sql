DELIMITER $$
CREATE PROCEDURE updatesystememployee(IN pemployeeid INT, IN psystemid TINYINT(1))
BEGIN
  UPDATE employees SET SystemEmployee = IFNULL(psystemid, 0) WHERE employeeid = pemployeeid;
END$$
DELIMITER ;
