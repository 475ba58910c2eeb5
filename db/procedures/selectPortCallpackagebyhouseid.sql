DELIMITER //
-- Every package of the house, so the port call screen offers it for a discharge (the Description list of its
-- discharge grid) and shows what was declared against what its calls discharged: declared is the package's own
-- weight in tonnes (entered in kg) and number of packages; discharged the sum over the house's calls.
CREATE PROCEDURE selectPortCallpackagebyhouseid(IN pnorrarixid INT)
BEGIN
  SELECT p.packageid, p.description, p.packagetype, p.packageweight / 1000 TonnageDeclared, IFNULL(SUM(pc.TonnageDischarged), 0) TonnageDischarged,
    p.packageweight / 1000 - IFNULL(SUM(pc.TonnageDischarged), 0) TonnageDifference, p.NoOfPkgs QuantityDeclared,
    IFNULL(SUM(pc.QuantityDischarged), 0) QuantityDischarged, p.NoOfPkgs - IFNULL(SUM(pc.QuantityDischarged), 0) QuantityDifference,
    IFNULL(SUM(pc.Shortages), 0) Shortages, MAX(pc.DateDischarged) DateDischarged, IFNULL(MAX(pc.PortCallID), 0) PortCallID
  FROM packages p
  LEFT JOIN portcallpackages pc ON pc.packageid = p.packageid
  WHERE p.norrarixid = pnorrarixid
  GROUP BY p.packageid
  ORDER BY p.packageid;
END //
DELIMITER ;
