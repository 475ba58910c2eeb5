DELIMITER //
-- The log book entries not invoiced yet, with their client, vehicle and activity.
CREATE PROCEDURE selectNewTransportCustomers()
BEGIN
  SELECT l.logID, IFNULL(v.VehicleReg, '') CarNumber, IFNULL(a.activity, '') activity, l.Billoflading BillofLading, l.ClientID clientID,
    IFNULL(c.clientname, '') ClientName, IFNULL(c.clientnumber, '') ClientNumber
  FROM logbook l
    LEFT JOIN log_companyvehicles v ON v.VehicleID = l.carID
    LEFT JOIN log_activities a ON a.activityid = l.logActivity
    LEFT JOIN clients c ON c.ClientId = l.ClientID
  WHERE l.Invoiced = 0 AND l.ClientID > 0
  ORDER BY l.logDate DESC, l.logID DESC;
END //
DELIMITER ;
