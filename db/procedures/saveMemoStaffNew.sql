DELIMITER //
CREATE PROCEDURE saveMemoStaffNew(IN pmemoID INT, IN pStaffID INT, IN pToStaffCopy TINYINT)
BEGIN
  INSERT INTO memostaff (memoid, employeeid, ToStaffCopy) VALUES (pmemoID, pStaffID, pToStaffCopy);
END //
DELIMITER ;
