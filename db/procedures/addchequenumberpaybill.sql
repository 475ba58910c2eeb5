DELIMITER //
CREATE PROCEDURE addchequenumberpaybill(IN pNumber VARCHAR(50), IN pBank VARCHAR(150), IN pOceanmasterid INT, IN pbillpaymentid INT, IN pchequeamount DECIMAL(16,2))
BEGIN
  INSERT INTO chequenumbers (Number, Bank, oceanmasterid, billpaymentid, chequeamount) VALUES (pNumber, pBank, pOceanmasterid, pbillpaymentid, pchequeamount);
END //
DELIMITER ;
