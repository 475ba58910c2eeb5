DELIMITER //
CREATE PROCEDURE addchequenumber(IN pNumber VARCHAR(50), IN pBank VARCHAR(150), IN pNorrarixid INT, IN ppaymentid INT, IN pchequeamount DECIMAL(16,2))
BEGIN
  INSERT INTO chequenumbers (Number, Bank, norrarixid, paymentid, chequeamount) VALUES (pNumber, pBank, pNorrarixid, ppaymentid, pchequeamount);
END //
DELIMITER ;
