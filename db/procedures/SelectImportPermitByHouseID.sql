DELIMITER //
-- The permits applied for on a house, with the permit's name and agency and the user who entered them.
CREATE PROCEDURE SelectImportPermitByHouseID(IN pNorrarixID INT)
BEGIN
  SELECT ip.ImportPermitID, IFNULL(u.fullname, '') Fullname, IFNULL(ip.PermitDate, '2001-01-01') PermitDate, ip.permitNumber, ip.permitDescription, ip.PermitStatus,
    ip.PermitRemarks, ip.PermitID, IFNULL(mp.permitname, '') PermitName, IFNULL(sa.shippingagentname, '') Shippingagentname, IFNULL(n.HouseBillOfLading, '') Housebilloflading,
    IFNULL(n.JobDescription, '') JobDescription, IFNULL(ip.DateApplied, '2001-01-01') DateApplied
  FROM importpermits ip
    LEFT JOIN mdapermits mp ON mp.permitid = ip.PermitID
    LEFT JOIN shippingagents sa ON sa.shippingagentid = mp.MDAID
    LEFT JOIN norrarix n ON n.norrarixid = ip.NorrarixID
    LEFT JOIN users u ON u.userid = ip.UserID
  WHERE ip.NorrarixID = pNorrarixID
  ORDER BY ip.DateApplied, ip.ImportPermitID;
END //
DELIMITER ;
