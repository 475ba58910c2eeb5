DELIMITER //
-- Delivery order letter: the collector named for a house (name, ID type and number), kept once a house.
CREATE PROCEDURE addInternaldeliveryorder(IN precipientName VARCHAR(150), IN pIDType VARCHAR(50), IN pNorrarixid INT, IN puserid INT, IN pIDNumber VARCHAR(50))
BEGIN
  DELETE FROM internaldeliveryorder WHERE norrarixID = pNorrarixid;
  INSERT INTO internaldeliveryorder (norrarixID, recipientName, IDType, IDNumber, userid)
  VALUES (pNorrarixid, IFNULL(precipientName, ''), IFNULL(pIDType, ''), IFNULL(pIDNumber, ''), IFNULL(puserid, 0));
END //
DELIMITER ;
