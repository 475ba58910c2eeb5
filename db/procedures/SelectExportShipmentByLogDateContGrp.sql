DELIMITER //
CREATE PROCEDURE SelectExportShipmentByLogDateContGrp(IN pClientID INT, IN pdatefrom DATETIME, IN pdateto DATETIME)
BEGIN
  SELECT *, masterStamp logDate FROM vwpackagemonitoring
  WHERE Direction = 'Export' AND (pClientID = 0 OR clientid = pClientID) AND ETA BETWEEN DATE(pdatefrom) AND DATE(pdateto)
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
