DELIMITER //
CREATE PROCEDURE addexpensesdescription(IN pdescription VARCHAR(255), IN pCustAcc CHAR(1))
BEGIN
  INSERT INTO pettycashexpensesdescriptions (expensesdescription, customeraccount) VALUES (pdescription, pCustAcc);
END
 //
DELIMITER ;
