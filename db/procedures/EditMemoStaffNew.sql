DELIMITER //
CREATE PROCEDURE EditMemoStaffNew(IN pmemoID INT, IN pStaffID INT, IN pToStaffCopy TINYINT)
BEGIN
  DELETE FROM memodepts WHERE memoid = pmemoID;
  IF EXISTS (SELECT 1 FROM memostaff WHERE memoid = pmemoID AND employeeid = pStaffID) THEN
    UPDATE memostaff SET ToStaffCopy = pToStaffCopy WHERE memoid = pmemoID AND employeeid = pStaffID;
  ELSE
    INSERT INTO memostaff (memoid, employeeid, ToStaffCopy) VALUES (pmemoID, pStaffID, pToStaffCopy);
  END IF;
END //
DELIMITER ;
