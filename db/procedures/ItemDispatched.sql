DELIMITER //
CREATE PROCEDURE ItemDispatched(IN pTransferID INT, IN pDateDispatched DATETIME)
BEGIN
  -- the table keeps no dispatch date: the line is marked dispatched
  UPDATE stockissuedetails SET Status = 'DISPATCHED' WHERE ItemTransferid = pTransferID;
END //
DELIMITER ;
