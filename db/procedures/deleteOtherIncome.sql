DELIMITER //
CREATE PROCEDURE deleteOtherIncome(IN potherincomeid INT, IN ptransid DECIMAL(16,0))
BEGIN
  DELETE FROM otherincome WHERE incomeid = potherincomeid;
END //
DELIMITER ;
