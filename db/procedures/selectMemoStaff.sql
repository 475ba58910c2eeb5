DELIMITER //
CREATE PROCEDURE selectMemoStaff(IN pMemoID INT)
BEGIN
  SELECT employeeid EmployeeID, ToStaffCopy FROM memostaff WHERE memoid = pMemoID;
END //
DELIMITER ;
