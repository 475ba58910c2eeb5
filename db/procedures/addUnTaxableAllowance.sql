DELIMITER $$
CREATE PROCEDURE addUnTaxableAllowance(IN pAmt DECIMAL(16,2))
BEGIN
  DELETE FROM taxableallowancethreshhold;
  INSERT INTO taxableallowancethreshhold (taxableallowancethreshhold) VALUES (IFNULL(pAmt, 0));
END$$
DELIMITER ;
