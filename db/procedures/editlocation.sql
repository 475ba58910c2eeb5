DELIMITER //
CREATE PROCEDURE editlocation(IN plocationid INT, IN plocationname VARCHAR(100), IN pOutStation TINYINT, IN pStore TINYINT)
BEGIN
  UPDATE payrolllocations SET locationname = plocationname, OutStation = IFNULL(pOutStation, 0), Store = IFNULL(pStore, 0) WHERE locationid = plocationid;
END //
DELIMITER ;
