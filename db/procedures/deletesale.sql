DELIMITER //
CREATE PROCEDURE deletesale(IN psaleid INT, IN ptransid INT, IN pbilloflading VARCHAR(100), IN pcarnumber VARCHAR(50), IN psaleamount DECIMAL(16,2))
BEGIN
  DELETE FROM sales WHERE saleid = psaleid;
END //
DELIMITER ;
