DELIMITER //
CREATE PROCEDURE SelectContainerExportByDateSummary(IN pClientID INT, IN pdatefrom DATETIME, IN pdateto DATETIME)
BEGIN
  SELECT v.clientid ClientID, v.clientname, v.ContainerMix, v.ContainerStatus, SUM(m.F40FT) F40FT, SUM(m.T20FT) T20FT, COUNT(*) Trucks,
    SUM(m.F40FT) F40FTNo, SUM(m.T20FT) T20FTNo
  FROM vwpackagemonitoring v INNER JOIN oceanmasters m ON m.oceanmasterid = v.OceanMasterId
  WHERE v.Direction = 'Export' AND (pClientID = 0 OR v.clientid = pClientID) AND v.ETA BETWEEN DATE(pdatefrom) AND DATE(pdateto)
  GROUP BY v.clientid, v.clientname, v.ContainerMix, v.ContainerStatus
  ORDER BY v.clientname;
END //
DELIMITER ;
