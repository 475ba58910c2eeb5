DELIMITER //
-- The containers of export BLs whose vessel departed in the period (Shipping Activities, shipped this month; Shipment Report,
-- shipped), of the client picked on the Shipment Report (pClientID; 0, as Shipping Activities passes, is every client's).
CREATE PROCEDURE selectExportShipsideContainersByDate(IN pdatefrom DATE, IN pdateto DATE, IN pClientID INT)
BEGIN
  SELECT v.packageid, v.norrarixid, v.clientid, v.clientname, v.clientaddress, v.clientcity, v.clientemail, v.clientphone,
    v.OceanMasterId, v.ETA, v.Voyage, v.NoOfUnits, v.BillOfLading, v.BookingNumber, v.SailingDate Sailingdate, v.loadingportid, v.loadingport loadingPort,
    v.PortOfDischargeId, v.dischargeport dischargePort, v.ShippinglineName, v.GrossWeight, v.volume, v.Status, v.loadingterminalName, v.vesselName,
    v.Direction, v.sealnumber, v.cepsrotation, v.jobNumber, v.JobType jobType, v.BoxFileNo, v.ContainerMix, v.HouseBillOfLading housebilloflading, v.TrackingStatus,
    v.Critical, v.description Description, v.packagetype, v.NoOfPkgs, m.AirFreight Airfreight, n.JobDescription, v.ContainerStatus housestatus,
    sc.shipmentcontainerid ContainerID, sc.containerNumber ContainerNumber, sc.containertype ContainerType, sc.containerStatus ContainerStatus,
    sc.LogID, IFNULL(l.logDate, v.masterStamp) logDate, sc.BookingID, IFNULL(yc.YardID, 0) YardID, IFNULL(y.yardname, '') YardName,
    IFNULL(yc.ExpectedDateOut, '2001-01-01') ExpectedDateOut,
    (SELECT COUNT(*) FROM shipmentcontainers pc WHERE pc.oceanmasterid = v.OceanMasterId AND pc.ContainerPermit = 1) ApprovedPermits,
    IF(IFNULL(tr.Departed, 0), 'SHIPPED', IF(IFNULL(tr.AtShipside, 0), 'SHIPSIDE', IF(IFNULL(tr.AtTerminal, 0), 'AT TERMINAL', 'PENDING'))) exportStatus,
    IFNULL((SELECT t.ContainerRemarks FROM trackingcontainerexport t WHERE t.ContainerID = sc.shipmentcontainerid ORDER BY t.TrackingID DESC LIMIT 1), '') ContainerRemarks,
    IFNULL((SELECT GROUP_CONCAT(CONCAT(p.Payment, ' ', p.Amount) SEPARATOR ', ') FROM exportpayments p WHERE p.ContainerID = sc.shipmentcontainerid), '') payments,
    IFNULL((SELECT CAST(SUM(p.Amount) AS CHAR) FROM exportpayments p WHERE p.ContainerID = sc.shipmentcontainerid), '0') TotalCharges,
    v.DateDocReceived DateDocsReceived, tr.EvacuationDate, tr.DepartureDate VesselDepartureDate,
    IF(sc.containertype LIKE '%40%', 1, 0) F40FT, IF(sc.containertype LIKE '%20%', 1, 0) T20FT, IF(sc.containertype LIKE '%40%', 2, 1) TUEs, 1 Trucks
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
  WHERE v.Direction = 'Export' AND IFNULL(tr.Departed, 0) AND DATE(tr.DepartureDate) BETWEEN pdatefrom AND pdateto
    AND (IFNULL(pClientID, 0) = 0 OR v.clientid = pClientID)
  ORDER BY tr.DepartureDate, sc.containerNumber;
END //
DELIMITER ;
