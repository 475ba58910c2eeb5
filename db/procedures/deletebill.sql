DELIMITER //
CREATE PROCEDURE deletebill(IN pbillid INT)
BEGIN
  DELETE FROM billpayments WHERE billid = pbillid;
  DELETE FROM bills WHERE billid = pbillid;
END //
DELIMITER ;
