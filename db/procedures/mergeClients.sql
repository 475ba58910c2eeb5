DELIMITER //
-- Merges a duplicate client into the one kept: every row of every table that names the duplicate
-- (a clientid, ConsignedToId or mainclientid column) is moved to the kept client, then
-- the duplicate is deleted. The tables are found by their columns, so money, BLs and
-- contacts all follow.
CREATE PROCEDURE mergeClients(IN pClientToKeepID INT, IN pClientToDeleteID INT)
BEGIN
  DECLARE done INT DEFAULT 0;
  DECLARE t, col VARCHAR(128);
  DECLARE cur CURSOR FOR
    SELECT c.TABLE_NAME, c.COLUMN_NAME FROM information_schema.COLUMNS c
      INNER JOIN information_schema.TABLES b ON b.TABLE_SCHEMA = c.TABLE_SCHEMA AND b.TABLE_NAME = c.TABLE_NAME AND b.TABLE_TYPE = 'BASE TABLE'
    WHERE c.TABLE_SCHEMA = DATABASE() AND c.TABLE_NAME <> 'clients'
      AND LOWER(c.COLUMN_NAME) IN ('clientid', 'consignedtoid', 'mainclientid');
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET done = 1;
  IF pClientToKeepID > 0 AND pClientToDeleteID > 0 AND pClientToKeepID <> pClientToDeleteID THEN
    OPEN cur;
    moving: LOOP
      FETCH cur INTO t, col;
      IF done THEN LEAVE moving; END IF;
      SET @sql = CONCAT('UPDATE `', t, '` SET `', col, '` = ', pClientToKeepID, ' WHERE `', col, '` = ', pClientToDeleteID);
      PREPARE st FROM @sql;
      EXECUTE st;
      DEALLOCATE PREPARE st;
    END LOOP;
    CLOSE cur;
    DELETE FROM clients WHERE ClientId = pClientToDeleteID;
  END IF;
END //
DELIMITER ;
