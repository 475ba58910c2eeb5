DELIMITER //
-- Expense Request: an APPROVED request authorized; only AUTHORIZED requests are paid.
CREATE PROCEDURE AuthorizePettyCash(IN ppettycashtransid INT)
BEGIN
  UPDATE pettycashrequests SET RequestStatus = 'AUTHORIZED' WHERE pettycashRequestid = ppettycashtransid AND RequestStatus = 'APPROVED';
END //
DELIMITER ;
