DELIMITER //
-- Transport Invoice: the client's log book trips not invoiced yet.
CREATE PROCEDURE selectInvoiceSubClientTransactions(IN pClientID INT)
BEGIN
  SELECT l.logID, l.employeeID employeeid, IFNULL(e.employeename, '') employeename, IFNULL(v.VehicleReg, '') carNumber, l.logDate logdate, l.logStamp,
    IFNULL(s.transportdestination, '') OriginName, t.transportdestination DestinationName, l.userid, l.logDetails, l.Billoflading, l.ClientID, IFNULL(c.clientname, '') Clientname,
    l.LogStatus, l.Rate, l.DeliveryNote, l.Amount, l.Tonnage, l.PackageDescription, l.Qty
  FROM logbook l
    LEFT JOIN employees e ON e.employeeid = l.employeeID
    LEFT JOIN log_companyvehicles v ON v.VehicleID = l.carID
    LEFT JOIN transportdestination s ON s.transportdestinationID = l.logStartLocationID
    LEFT JOIN transportdestination t ON t.transportdestinationID = l.logDestLocationID
    LEFT JOIN clients c ON c.ClientId = l.ClientID
  WHERE l.ClientID = pClientID AND l.Invoiced = 0
  ORDER BY l.logDate, l.logID;
END //
DELIMITER ;
