DELIMITER //
-- Expense Request: an unpaid request deleted (a paid one keeps its payment; reverse the payment first).
CREATE PROCEDURE deletepettycashRequest(IN ppettycashtransid INT, IN poldamount DECIMAL(16,2), IN pexpensedate DATETIME, IN pemployeeid INT)
BEGIN
  DELETE FROM pettycashrequests WHERE pettycashRequestid = ppettycashtransid AND RequestStatus <> 'PAID';
END //
DELIMITER ;
