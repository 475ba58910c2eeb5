DELIMITER //
CREATE PROCEDURE updatehouseshipper(IN phouseid INT, IN pagentid INT)
BEGIN
  -- Sets the shipper of a house bill of lading, adding it when the house has none yet.
  IF EXISTS (SELECT 1 FROM houseshippers WHERE houseid = phouseid) THEN
    UPDATE houseshippers SET agentid = pagentid WHERE houseid = phouseid;
  ELSE
    INSERT INTO houseshippers (houseid, agentid) VALUES (phouseid, pagentid);
  END IF;
END //
DELIMITER ;
