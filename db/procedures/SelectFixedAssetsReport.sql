DELIMITER //
CREATE PROCEDURE SelectFixedAssetsReport()
BEGIN
  SELECT * FROM vwfixedassets WHERE Discarded = 0 ORDER BY assetTypeName, Description;
END //
DELIMITER ;
