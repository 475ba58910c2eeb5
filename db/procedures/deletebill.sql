DELIMITER //
CREATE PROCEDURE deletebill(IN pbillid INT)
BEGIN
  DECLARE done INT DEFAULT 0;
  DECLARE payID INT;
  DECLARE pays CURSOR FOR SELECT id FROM billpayments WHERE billid = pbillid;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET done = 1;
  -- The bill and its payments leave the books with it (rule in postTransaction).
  OPEN pays;
  payLoop: LOOP
    FETCH pays INTO payID;
    IF done THEN LEAVE payLoop; END IF;
    CALL unpostTransactions(CONCAT('BILLPAY-', payID));
  END LOOP;
  CLOSE pays;
  CALL unpostTransactions(CONCAT('BILL-', pbillid));
  DELETE FROM billpayments WHERE billid = pbillid;
  DELETE FROM bills WHERE billid = pbillid;
END //
DELIMITER ;
