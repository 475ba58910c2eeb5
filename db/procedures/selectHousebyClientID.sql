DELIMITER //
CREATE PROCEDURE selectHousebyClientID(IN pClientID INT)
BEGIN
  -- a client's jobs (house bills of lading)
  SELECT n.norrarixid, n.HouseBillOfLading, n.JobDescription, n.notify, n.clientid, IFNULL(c.clientname, '') clientname, n.trackingstatus
  FROM norrarix n LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE n.clientid = pClientID
  ORDER BY n.norrarixid DESC;
END //
DELIMITER ;
