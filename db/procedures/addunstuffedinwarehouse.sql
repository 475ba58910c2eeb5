DELIMITER //
CREATE PROCEDURE addunstuffedinwarehouse(IN pwarehouse VARCHAR(150), IN pmasterid INT)
BEGIN
  -- The warehouse a master was unstuffed into (Info: Change status to unstuffed).
  INSERT INTO unstuffedinwarehouse (oceanmasterid, warehouse) VALUES (pmasterid, IFNULL(pwarehouse, ''));
END //
DELIMITER ;
