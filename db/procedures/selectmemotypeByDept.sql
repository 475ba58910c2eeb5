DELIMITER //
CREATE PROCEDURE selectmemotypeByDept(IN pDeptID INT)
BEGIN
  SELECT memotypeid, memotype, MemoText, MemoText1, RequestApproval FROM memotypes WHERE DeptID = pDeptID ORDER BY memotype;
END //
DELIMITER ;
