DELIMITER //
CREATE PROCEDURE deleteoceanmaster(IN poceanmasterid INT)
BEGIN
  -- A master bill of lading with its tracking; refused while houses are still entered under it.
  IF EXISTS (SELECT 1 FROM norrarix WHERE oceanmasterid = poceanmasterid) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'This master bill of lading still has house bills of lading; delete them first.';
  END IF;
  DELETE FROM oceanmastertracking WHERE oceanmasterid = poceanmasterid;
  DELETE FROM oceanmasters WHERE oceanmasterid = poceanmasterid;
END //
DELIMITER ;
