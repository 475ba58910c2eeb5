DELIMITER //
CREATE PROCEDURE addpermit(IN ppermitname VARCHAR(150), IN ppermitdetails VARCHAR(500), IN pMDAID INT, IN pUserID INT)
BEGIN
  -- A permit name of an M.D.A. (Add MDA Permits Names).
  INSERT INTO mdapermits (permitname, PermitDetails, MDAID) VALUES (ppermitname, IFNULL(ppermitdetails, ''), IFNULL(pMDAID, 0));
END //
DELIMITER ;
