DELIMITER //
CREATE PROCEDURE deleteincometaxrate(IN pincometaxid INT)
BEGIN
  DELETE FROM payrollincometaxrates WHERE incometaxid = pincometaxid;
END //
DELIMITER ;
