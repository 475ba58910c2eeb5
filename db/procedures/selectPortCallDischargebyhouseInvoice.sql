DELIMITER //
CREATE PROCEDURE selectPortCallDischargebyhouseInvoice(IN pnorrarixid INT)
BEGIN
  SELECT p.packageid, p.description, pc.PortCallID, CAST(pc.PortCallID AS CHAR) PortCallNumber,
    pc.TonnageDeclared, pc.TonnageDischarged, pc.TonnageDifference,
    pc.QuantityDeclared, pc.QuantityDischarged, pc.QuantityDifference, pc.Shortages
  FROM portcallpackages pc
  JOIN packages p ON p.packageid = pc.packageid
  WHERE p.norrarixid = pnorrarixid AND pc.InvoiceID = 0
  ORDER BY pc.PortCallID, p.packageid;
END //
DELIMITER ;
