DELIMITER //
CREATE PROCEDURE editchequenumberpaybill(IN pchequenumberid INT, IN pNumber VARCHAR(50), IN pBank VARCHAR(150), IN pOceanmasterid INT, IN pbillpaymentid INT, IN pamount DECIMAL(16,2))
BEGIN
  -- The cheque is found by its id; the bill payment it was added under stays.
  UPDATE chequenumbers SET Number = pNumber, Bank = pBank, oceanmasterid = pOceanmasterid, chequeamount = pamount WHERE chequenumberid = pchequenumberid;
END //
DELIMITER ;
