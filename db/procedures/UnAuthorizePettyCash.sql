DELIMITER //
-- Expense Request: an AUTHORIZED (unpaid) request taken back to APPROVED.
CREATE PROCEDURE UnAuthorizePettyCash(IN ppettycashtransid INT)
BEGIN
  UPDATE pettycashrequests SET RequestStatus = 'APPROVED' WHERE pettycashRequestid = ppettycashtransid AND RequestStatus = 'AUTHORIZED';
END //
DELIMITER ;
