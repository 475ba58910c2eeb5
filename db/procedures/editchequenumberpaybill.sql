DELIMITER //
CREATE PROCEDURE editchequenumberpaybill(IN pNumber VARCHAR(50), IN pBank VARCHAR(150), IN pOceanmasterid INT, IN pbillpaymentid INT, IN pamount DECIMAL(16,2))
BEGIN
  UPDATE chequenumbers SET Number = pNumber, Bank = pBank, oceanmasterid = pOceanmasterid, chequeamount = pamount WHERE billpaymentid = pbillpaymentid;
END //
DELIMITER ;
