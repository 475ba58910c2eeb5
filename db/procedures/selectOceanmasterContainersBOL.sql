DELIMITER //
CREATE PROCEDURE selectOceanmasterContainersBOL(IN pBillOfLading VARCHAR(100))
BEGIN
  -- The containers entered on a master bill of lading.
  SELECT sc.containerNumber containernumber, sc.PackageType, sc.NoOfPkgs PackageQty, sc.Description packageDescription, sc.volume, '' containerstamp,
    sc.containerStatus containerstatus, sc.sealNumber sealnumber, sc.containertype, sc.grossWeight grossweight, sc.packageN
  FROM shipmentcontainers sc INNER JOIN oceanmasters m ON m.oceanmasterid = sc.oceanmasterid
  WHERE m.BillOfLading = pBillOfLading
  ORDER BY sc.shipmentcontainerid;
END //
DELIMITER ;
