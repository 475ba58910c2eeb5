DELIMITER //
CREATE PROCEDURE deletebranch(IN pbranchid INT)
BEGIN
  DELETE FROM payrollempbankbranches WHERE empbankbranchid = pbranchid;
END //
DELIMITER ;
