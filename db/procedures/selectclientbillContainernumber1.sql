DELIMITER //
-- The houses shipped under the container number given (the master's container number holds it), or under the master or
-- house bill of lading given, with their client and the party consigned to.
CREATE PROCEDURE selectclientbillContainernumber1(IN pcontainernumber VARCHAR(100))
BEGIN
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, n.notify, n.oceanmasterid, m.ContainerNumber containernumber,
    n.HouseBillOfLading, n.weight, n.volume, n.notes, n.trackingstatus, n.userid,
    n.ConsignedToId, IFNULL(k.clientname, '') ConsigneeName, IFNULL(k.clientnumber, '') ConsigneeNumber
  FROM norrarix n INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN clients k ON k.ClientId = n.ConsignedToId
  WHERE TRIM(IFNULL(pcontainernumber, '')) <> '' AND (m.ContainerNumber LIKE CONCAT('%', TRIM(pcontainernumber), '%')
    OR m.BillOfLading = TRIM(pcontainernumber) OR n.HouseBillOfLading = TRIM(pcontainernumber))
  ORDER BY n.norrarixid;
END //
DELIMITER ;
