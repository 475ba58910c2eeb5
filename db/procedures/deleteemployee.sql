DELIMITER $$
CREATE PROCEDURE deleteemployee(IN pemployeeid INT)
BEGIN
  DELETE FROM employees WHERE employeeid = pemployeeid;
END$$
DELIMITER ;
