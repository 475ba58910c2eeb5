DELIMITER //
-- The houses of a BL found by its master BL, declaration number or house BL number.
CREATE PROCEDURE selectclientDeclarationNumber(IN pDeclarationNumber VARCHAR(100))
BEGIN
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, n.notify, n.oceanmasterid, IFNULL(om.ContainerNumber, '') containernumber,
    n.HouseBillOfLading, n.weight, n.volume, n.notes, n.trackingstatus, n.userid
  FROM norrarix n LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE TRIM(pDeclarationNumber) <> '' AND (om.BillOfLading = TRIM(pDeclarationNumber) OR om.DeclarationNumber = TRIM(pDeclarationNumber) OR n.HouseBillOfLading = TRIM(pDeclarationNumber))
  ORDER BY n.norrarixid;
END //
DELIMITER ;
