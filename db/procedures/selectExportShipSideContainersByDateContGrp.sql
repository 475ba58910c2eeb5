DELIMITER //
CREATE PROCEDURE selectExportShipSideContainersByDateContGrp(IN pClientID INT, IN pdatefrom DATETIME, IN pdateto DATETIME)
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE Direction = 'Export' AND (pClientID = 0 OR clientid = pClientID) AND ETA BETWEEN DATE(pdatefrom) AND DATE(pdateto) AND SailingDate <= CURDATE()
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
