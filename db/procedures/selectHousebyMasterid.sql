DELIMITER //
CREATE PROCEDURE selectHousebyMasterid(IN pmasterid INT)
BEGIN
  SELECT h.norrarixid, h.clientid, IFNULL(c.clientname, '') clientname, h.notify, h.HouseBillOfLading, h.trackingstatus, h.JobDescription
  FROM norrarix h LEFT JOIN clients c ON c.ClientId = h.clientid
  WHERE h.oceanmasterid = pmasterid
  ORDER BY h.norrarixid;
END //
DELIMITER ;
