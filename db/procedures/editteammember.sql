DELIMITER //
CREATE PROCEDURE editteammember(IN pemployeeid INT, IN proleID INT, IN pnorrarixid INT, IN puserid INT, IN pteammemberid INT, IN pshippingagentID INT,
  IN pContactPerson VARCHAR(150))
BEGIN
  UPDATE teammembers SET norrarixid = pnorrarixid, employeeid = IFNULL(pemployeeid, 0), roleID = IFNULL(proleID, 0), shippingagentID = IFNULL(pshippingagentID, 0),
    ContactPerson = IFNULL(pContactPerson, ''), userid = IFNULL(puserid, 0)
  WHERE teammemberid = pteammemberid;
END //
DELIMITER ;
