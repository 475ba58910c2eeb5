DELIMITER //
-- Merge Ports (from the Ports dialog): a duplicate port is merged into the one kept. Every row of every table that
-- names the duplicate by a port column (portid, PortOfLoadingId, PortOfDischargeId, TransitPortId) is moved to the
-- kept port, then the duplicate is deleted, as mergeClients does for clients.
CREATE PROCEDURE mergeports(IN pportToKeepID INT, IN pportToDeleteID INT)
BEGIN
  DECLARE done INT DEFAULT 0;
  DECLARE t, col VARCHAR(128);
  DECLARE cur CURSOR FOR
    SELECT c.TABLE_NAME, c.COLUMN_NAME FROM information_schema.COLUMNS c
      INNER JOIN information_schema.TABLES b ON b.TABLE_SCHEMA = c.TABLE_SCHEMA AND b.TABLE_NAME = c.TABLE_NAME AND b.TABLE_TYPE = 'BASE TABLE'
    WHERE c.TABLE_SCHEMA = DATABASE() AND c.TABLE_NAME <> 'ports'
      AND LOWER(c.COLUMN_NAME) IN ('portid', 'portofloadingid', 'portofdischargeid', 'transitportid');
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET done = 1;
  IF pportToKeepID > 0 AND pportToDeleteID > 0 AND pportToKeepID <> pportToDeleteID THEN
    OPEN cur;
    moving: LOOP
      FETCH cur INTO t, col;
      IF done THEN LEAVE moving; END IF;
      SET @sql = CONCAT('UPDATE `', t, '` SET `', col, '` = ', pportToKeepID, ' WHERE `', col, '` = ', pportToDeleteID);
      PREPARE st FROM @sql;
      EXECUTE st;
      DEALLOCATE PREPARE st;
    END LOOP;
    CLOSE cur;
    DELETE FROM ports WHERE portid = pportToDeleteID;
  END IF;
END //
DELIMITER ;
