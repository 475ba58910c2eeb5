DELIMITER //
CREATE PROCEDURE editmemotype(IN pmemotypeid INT, IN pmemotype VARCHAR(150), IN pmemoText TEXT, IN pmemoText1 TEXT, IN pRequestApproval TINYINT)
BEGIN
  UPDATE memotypes SET memotype = pmemotype, MemoText = pmemoText, MemoText1 = pmemoText1, RequestApproval = pRequestApproval
  WHERE memotypeid = pmemotypeid;
END //
DELIMITER ;
