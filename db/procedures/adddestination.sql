DELIMITER //
-- A destination typed on an expense for transport (Expense Request): kept once, offered again by selectdestination.
CREATE PROCEDURE adddestination(IN pname VARCHAR(150))
BEGIN
  IF TRIM(IFNULL(pname, '')) <> '' AND NOT EXISTS (SELECT 1 FROM transportdestination WHERE transportdestination = TRIM(pname)) THEN
    INSERT INTO transportdestination (transportdestination) VALUES (TRIM(pname));
  END IF;
END //
DELIMITER ;
