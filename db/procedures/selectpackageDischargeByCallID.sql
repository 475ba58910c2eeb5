DELIMITER //
CREATE PROCEDURE selectpackageDischargeByCallID(IN pPortcall INT)
BEGIN
  SELECT p.packageid, p.description, p.packagetype, pc.TonnageDeclared, pc.TonnageDischarged, pc.TonnageDifference,
    pc.QuantityDeclared, pc.QuantityDischarged, pc.QuantityDifference, pc.Shortages, pc.DateDischarged, pc.PortCallID
  FROM portcallpackages pc
  JOIN packages p ON p.packageid = pc.packageid
  WHERE pc.PortCallID = pPortcall
  ORDER BY pc.DateDischarged, p.packageid;
END //
DELIMITER ;
