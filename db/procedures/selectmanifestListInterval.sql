DELIMITER //
CREATE PROCEDURE selectmanifestListInterval(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT om.oceanmasterid OceanMasterId, IFNULL(sl.shippinglinename, '') Shippinglinename, om.BillOfLading billoflading, om.ContainerNumber containernumber,
    om.ETA eta, IFNULL(lp.portname, '') loadingport, om.Voyage voyage
  FROM oceanmasters om
    LEFT JOIN shippinglines sl ON sl.shippinglineid = om.ShippingLineId
    LEFT JOIN ports lp ON lp.portid = om.PortOfLoadingId
  WHERE om.ETA BETWEEN pdatefrom AND pdateto
  ORDER BY om.ETA, om.BillOfLading;
END //
DELIMITER ;
