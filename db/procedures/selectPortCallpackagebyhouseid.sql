DELIMITER //
CREATE PROCEDURE selectPortCallpackagebyhouseid(IN pnorrarixid INT)
BEGIN
  SELECT p.packageid, p.description, p.packagetype, pc.TonnageDeclared, pc.TonnageDischarged, pc.TonnageDifference,
    pc.QuantityDeclared, pc.QuantityDischarged, pc.QuantityDifference, pc.Shortages, pc.DateDischarged, pc.PortCallID
  FROM portcallpackages pc
  JOIN packages p ON p.packageid = pc.packageid
  WHERE p.norrarixid = pnorrarixid
  ORDER BY pc.PortCallID, p.packageid;
END //
DELIMITER ;
