DELIMITER //
-- The master BLs whose number contains the text typed, for the manifest list.
CREATE PROCEDURE selectmanifestListByBL(IN pBilloflading VARCHAR(100))
BEGIN
  SELECT om.oceanmasterid OceanMasterId, IFNULL(sl.shippinglinename, '') Shippinglinename, om.BillOfLading billoflading, om.ContainerNumber containernumber,
    om.ETA eta, IFNULL(lp.portname, '') loadingport, om.Voyage voyage
  FROM oceanmasters om LEFT JOIN shippinglines sl ON sl.shippinglineid = om.ShippingLineId LEFT JOIN ports lp ON lp.portid = om.PortOfLoadingId
  WHERE TRIM(pBilloflading) <> '' AND om.BillOfLading LIKE CONCAT('%', TRIM(pBilloflading), '%')
  ORDER BY om.ETA, om.BillOfLading;
END //
DELIMITER ;
