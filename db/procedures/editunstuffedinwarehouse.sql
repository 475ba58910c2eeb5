DELIMITER //
CREATE PROCEDURE editunstuffedinwarehouse(IN pwarehouse VARCHAR(150), IN pmasterid INT)
BEGIN
  -- The warehouse a master was unstuffed into, changed.
  UPDATE unstuffedinwarehouse SET warehouse = IFNULL(pwarehouse, '') WHERE oceanmasterid = pmasterid;
END //
DELIMITER ;
