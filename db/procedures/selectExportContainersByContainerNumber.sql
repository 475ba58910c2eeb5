DELIMITER //
-- Shipping Activities, search: the containers of export BLs whose container or booking number holds the text typed.
CREATE PROCEDURE selectExportContainersByContainerNumber(IN pContNo VARCHAR(50))
BEGIN
  SELECT v.packageid, v.norrarixid, v.clientid, v.clientname, v.clientaddress, v.clientcity, v.clientemail, v.clientphone,
    v.OceanMasterId, v.ETA, v.Voyage, v.NoOfUnits, v.BillOfLading, v.BookingNumber, v.SailingDate Sailingdate, v.loadingportid, v.loadingport loadingPort,
    v.PortOfDischargeId, v.dischargeport dischargePort, v.ShippinglineName, v.GrossWeight, v.volume, v.Status, v.loadingterminalName, v.vesselName,
    v.Direction, v.sealnumber, v.cepsrotation, v.jobNumber, v.JobType jobType, v.BoxFileNo, v.ContainerMix, v.HouseBillOfLading housebilloflading, v.TrackingStatus,
    v.Critical, v.description Description, v.packagetype, v.NoOfPkgs, m.AirFreight Airfreight, n.JobDescription, v.ContainerStatus housestatus,
    sc.shipmentcontainerid ContainerID, sc.containerNumber ContainerNumber, sc.containertype ContainerType, sc.containerStatus ContainerStatus,
    sc.LogID, IFNULL(l.logDate, v.masterStamp) logDate, sc.BookingID, IFNULL(yc.YardID, 0) YardID, IFNULL(y.yardname, '') YardName,
    IFNULL(yc.ExpectedDateOut, '2001-01-01') ExpectedDateOut,
    (SELECT COUNT(*) FROM shipmentcontainers pc WHERE pc.oceanmasterid = v.OceanMasterId AND pc.ContainerPermit = 1) ApprovedPermits
  FROM vwpackagemonitoring v
    JOIN oceanmasters m ON m.oceanmasterid = v.OceanMasterId
    JOIN norrarix n ON n.norrarixid = v.norrarixid
    JOIN shipmentcontainers sc ON sc.oceanmasterid = v.OceanMasterId
    LEFT JOIN logbook l ON l.logID = sc.LogID
    LEFT JOIN yardcontainers yc ON yc.yardContainerID = (SELECT MAX(yardContainerID) FROM yardcontainers WHERE containerid = sc.shipmentcontainerid)
    LEFT JOIN companyyards y ON y.yardID = yc.YardID
    LEFT JOIN (SELECT ContainerID, MAX(TransportToTerminal) AtTerminal, MAX(EvacuatedToShipside) AtShipside, MAX(VesselDeparture) Departed,
        MAX(EvacuationDate) EvacuationDate, MAX(VesselDepartureDate) DepartureDate FROM trackingcontainerexport GROUP BY ContainerID) tr
      ON tr.ContainerID = sc.shipmentcontainerid
  WHERE v.Direction = 'Export' AND IFNULL(pContNo, '') <> '' AND (sc.containerNumber LIKE CONCAT('%', pContNo, '%') OR v.BookingNumber LIKE CONCAT('%', pContNo, '%'))
  ORDER BY v.ETA, sc.containerNumber;
END //
DELIMITER ;
