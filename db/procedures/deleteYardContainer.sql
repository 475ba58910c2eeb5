DELIMITER //
CREATE PROCEDURE deleteYardContainer(IN pyardContainerID INT)
BEGIN
  DELETE FROM yardcontainers WHERE yardContainerID = pyardContainerID;
END //
DELIMITER ;
