DELIMITER //
-- Shipment Report, daily export summary: the containers not shipped yet, counted by client, stage and status.
CREATE PROCEDURE SelectContainerExportSummary()
BEGIN
  SELECT v.clientid ClientID, v.clientname, IF(IFNULL(tr.Departed, 0), 'SHIPPED', IF(IFNULL(tr.AtShipside, 0), 'SHIPSIDE', IF(IFNULL(tr.AtTerminal, 0), 'AT TERMINAL', 'PENDING'))) exportStatus, v.ContainerMix, sc.containerStatus ContainerStatus,
    SUM(sc.containertype LIKE '%40%') F40FT, SUM(sc.containertype LIKE '%20%') T20FT, COUNT(*) Trucks, SUM(sc.containertype LIKE '%40%') F40FTNo, SUM(sc.containertype LIKE '%20%') T20FTNo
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
  WHERE v.Direction = 'Export' AND NOT IFNULL(tr.Departed, 0)
  GROUP BY v.clientid, v.clientname, exportStatus, v.ContainerMix, sc.containerStatus
  ORDER BY v.clientname;
END //
DELIMITER ;
