DELIMITER //
CREATE PROCEDURE editpermit(IN ppermitid INT, IN ppermitname VARCHAR(150), IN pMDAID INT, IN ppermitdetails VARCHAR(500), IN pUserID INT)
BEGIN
  -- A permit name of an M.D.A. changed.
  UPDATE mdapermits SET permitname = ppermitname, MDAID = IFNULL(pMDAID, 0), PermitDetails = IFNULL(ppermitdetails, '') WHERE permitid = ppermitid;
END //
DELIMITER ;
