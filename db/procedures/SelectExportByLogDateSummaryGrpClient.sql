DELIMITER //
-- Shipment Report: every container logged in the period, counted by client.
CREATE PROCEDURE SelectExportByLogDateSummaryGrpClient(IN pdatefrom DATE, IN pdateto DATE, IN pClientID INT)
BEGIN
  SELECT v.clientid ClientID, v.clientname, '' exportStatus, '' ContainerMix, '' ContainerStatus,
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
  WHERE v.Direction = 'Export' AND DATE(IFNULL(l.logDate, v.masterStamp)) BETWEEN pdatefrom AND pdateto AND (IFNULL(pClientID, 0) = 0 OR v.clientid = pClientID)
  GROUP BY v.clientid, v.clientname
  ORDER BY v.clientname;
END //
DELIMITER ;
