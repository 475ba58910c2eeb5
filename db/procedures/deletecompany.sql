DELIMITER $$
CREATE PROCEDURE deletecompany(IN pcompanyid INT)
BEGIN
  DELETE FROM companydetails WHERE companyId = pcompanyid;
END$$
DELIMITER ;
