DELIMITER //
CREATE PROCEDURE forwardercontainerdeposit(IN pmasterid INT)
BEGIN
  SELECT SUM(deposit) deposit FROM containerdeposits WHERE masterid = pmasterid HAVING COUNT(*) > 0;
END //
DELIMITER ;
