DELIMITER //
-- Expense Request: an APPROVED request taken back to Pending.
CREATE PROCEDURE UnApprovePettyCash(IN ppettycashtransid INT)
BEGIN
  UPDATE pettycashrequests SET RequestStatus = 'Pending' WHERE pettycashRequestid = ppettycashtransid AND RequestStatus = 'APPROVED';
END //
DELIMITER ;
