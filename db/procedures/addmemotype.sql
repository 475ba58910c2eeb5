DELIMITER //
CREATE PROCEDURE addmemotype(IN pmemotype VARCHAR(150), IN pmemoText TEXT, IN pmemoText1 TEXT, IN pUserID INT, IN pRequestApproval TINYINT)
BEGIN
  INSERT INTO memotypes (memotype, MemoText, MemoText1, DeptID, RequestApproval)
  VALUES (pmemotype, pmemoText, pmemoText1,
    IFNULL((SELECT e.deptid FROM users u JOIN employees e ON e.employeeid = u.employeeid WHERE u.userid = pUserID LIMIT 1), 0), pRequestApproval);
END //
DELIMITER ;
