DELIMITER //
CREATE PROCEDURE editexpensesdescription(IN pexpensesdescriptionid INT, IN pdescription VARCHAR(255), IN pcustAcc CHAR(1))
BEGIN
  UPDATE pettycashexpensesdescriptions SET expensesdescription = pdescription, customeraccount = pcustAcc WHERE expensesdescriptionId = pexpensesdescriptionid;
END
 //
DELIMITER ;
