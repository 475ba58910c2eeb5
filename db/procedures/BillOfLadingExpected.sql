DELIMITER //
CREATE PROCEDURE BillOfLadingExpected()
BEGIN
  -- The BLs of every client still expected (arriving today or later, not delivered): BillOfLadingExpectedClient's rows for all clients.
  CALL BillOfLadingExpectedClient(0);
END //
DELIMITER ;
