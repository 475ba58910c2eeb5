DELIMITER //
-- Expense Request: a Pending request checked and approved becomes APPROVED (authorizing and paying come after).
CREATE PROCEDURE ApprovePettyCash(IN ppettycashtransid INT)
BEGIN
  UPDATE pettycashrequests SET RequestStatus = 'APPROVED' WHERE pettycashRequestid = ppettycashtransid AND RequestStatus = 'Pending';
END //
DELIMITER ;
