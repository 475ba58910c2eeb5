DELIMITER //
CREATE PROCEDURE rptClientByLastDateCleared(IN pStartDate DATE, IN pEndDate DATE)
BEGIN
  SELECT c.ClientId, c.clientnumber, c.clientemail, c.clientfax, c.clientphone, c.clientname ClientName, n.stamp DateDocReceived, r.datedelivered DateCleared,
    n.HouseBillOfLading HouseBillofLading
  FROM clients c
    INNER JOIN norrarix n ON n.clientid = c.ClientId
    INNER JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE r.datedelivered = (SELECT MAX(r2.datedelivered) FROM norrarix n2 INNER JOIN trackingrelease r2 ON r2.norrarixid = n2.norrarixid WHERE n2.clientid = c.ClientId)
    AND DATE(r.datedelivered) BETWEEN pStartDate AND pEndDate
  ORDER BY r.datedelivered DESC;
END //
DELIMITER ;
