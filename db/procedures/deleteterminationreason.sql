DELIMITER //
CREATE PROCEDURE deleteterminationreason(IN pterminationreasonid INT)
BEGIN
  DELETE FROM employeeterminationreasons WHERE reasonid = pterminationreasonid;
END
 //
DELIMITER ;
