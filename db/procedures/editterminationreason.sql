DELIMITER //
CREATE PROCEDURE editterminationreason(IN pterminationreasonid INT, IN pterminationreason VARCHAR(150))
BEGIN
  UPDATE employeeterminationreasons SET terminationreason = pterminationreason WHERE reasonid = pterminationreasonid;
END
 //
DELIMITER ;
