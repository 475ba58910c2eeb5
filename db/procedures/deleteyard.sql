DELIMITER //
CREATE PROCEDURE deleteyard(IN pyardid INT)
BEGIN
  DELETE FROM companyyards WHERE yardID = pyardid;
END
 //
DELIMITER ;
