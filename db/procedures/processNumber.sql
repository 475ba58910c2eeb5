DELIMITER $$
CREATE PROCEDURE processNumber(OUT processNo INT)
BEGIN
  INSERT INTO payrollprocessnumbers (processdate) VALUES (NOW());
  SET processNo = LAST_INSERT_ID();
END$$
DELIMITER ;
