DELIMITER //
CREATE PROCEDURE EditBLDepartment(IN pOceanmasterID INT, IN pDeptID INT, IN pEmployeeID INT)
BEGIN
  -- Moves a master bill of lading to another department, its houses to the staff member given.
  UPDATE oceanmasters SET DeptID = IFNULL(pDeptID, 0) WHERE oceanmasterid = pOceanmasterID;
  UPDATE norrarix SET employeeid = IFNULL(pEmployeeID, 0) WHERE oceanmasterid = pOceanmasterID;
END //
DELIMITER ;
