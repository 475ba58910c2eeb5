DELIMITER //
CREATE PROCEDURE selectreceivingclients()
BEGIN
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, n.notify, n.HouseBillOfLading, n.trackingstatus
  FROM norrarix n LEFT JOIN clients c ON c.ClientId = n.clientid
  ORDER BY c.clientname, n.HouseBillOfLading;
END //
DELIMITER ;
