DELIMITER //
CREATE PROCEDURE selectExportPendingContainers()
BEGIN
  SELECT v.packageid, v.norrarixid, v.clientid, v.clientname, v.clientaddress, v.clientcity, v.clientemail, v.clientphone,
    v.OceanMasterId, v.ETA, v.Voyage, v.NoOfUnits, v.BillOfLading, v.BookingNumber, v.SailingDate, v.loadingportid, v.loadingport,
    v.PortOfDischargeId, v.dischargeport, v.ShippinglineName, v.GrossWeight, v.volume, v.Status, v.loadingterminalName, v.vesselName,
    v.Direction, v.sealnumber, v.cepsrotation, v.jobNumber, v.JobType, v.BoxFileNo, v.ContainerMix, v.HouseBillOfLading, v.TrackingStatus,
    v.Critical, v.description, v.packagetype, v.NoOfPkgs,
    sc.shipmentcontainerid ContainerID, sc.containerNumber ContainerNumber, sc.containertype ContainerType, sc.containerStatus ContainerStatus,
    sc.LogID, IFNULL(l.logDate, '2001-01-01') logDate, sc.BookingID, IFNULL(yc.YardID, 0) YardID, IFNULL(y.yardname, '') YardName,
    IFNULL(yc.ExpectedDateOut, '2001-01-01') ExpectedDateOut,
    (SELECT COUNT(*) FROM shipmentcontainers pc WHERE pc.oceanmasterid = v.OceanMasterId AND pc.ContainerPermit = 1) ApprovedPermits
  FROM vwpackagemonitoring v
  JOIN shipmentcontainers sc ON sc.oceanmasterid = v.OceanMasterId
  LEFT JOIN logbook l ON l.logID = sc.LogID
  LEFT JOIN yardcontainers yc ON yc.containerid = sc.shipmentcontainerid
  LEFT JOIN companyyards y ON y.yardID = yc.YardID
  WHERE v.Direction = 'Export' AND sc.containerStatus NOT IN ('Shipside', 'Loaded')
  ORDER BY v.ETA, sc.containerNumber;
END //
DELIMITER ;
