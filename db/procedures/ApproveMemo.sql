DELIMITER //
CREATE PROCEDURE ApproveMemo(IN pmemoid INT)
BEGIN
  UPDATE memos SET memostatus = 'APPROVED' WHERE memoid = pmemoid;
END //
DELIMITER ;
