DELIMITER //
CREATE PROCEDURE addteammember(IN pemployeeid INT, IN proleID INT, IN pnorrarixid INT, IN puserid INT, IN pshippingagentID INT, IN pContactPerson VARCHAR(150))
BEGIN
  -- a member of a job's team: a staff member, or an outside agent's contact person
  INSERT INTO teammembers (norrarixid, employeeid, roleID, shippingagentID, ContactPerson, userid)
  VALUES (pnorrarixid, IFNULL(pemployeeid, 0), IFNULL(proleID, 0), IFNULL(pshippingagentID, 0), IFNULL(pContactPerson, ''), IFNULL(puserid, 0));
END //
DELIMITER ;
