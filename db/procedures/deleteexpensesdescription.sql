DELIMITER //
CREATE PROCEDURE deleteexpensesdescription(IN pdescriptionid INT)
BEGIN
  DELETE FROM pettycashexpensesdescriptions WHERE expensesdescriptionId = pdescriptionid;
END
 //
DELIMITER ;
