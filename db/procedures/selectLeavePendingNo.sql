DELIMITER $$
CREATE PROCEDURE selectLeavePendingNo()
BEGIN
  SELECT COUNT(*) PendingNo FROM employeeleaves WHERE Permission = 0 AND Status = 'PENDING';
END$$
DELIMITER ;
