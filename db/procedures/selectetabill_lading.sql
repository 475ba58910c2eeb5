DELIMITER //
-- The house bills of lading whose master arrives (ETA) on the day given, with their consignee.
CREATE PROCEDURE selectetabill_lading(IN peta DATETIME)
BEGIN
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, n.notify, n.oceanmasterid, m.BillOfLading, m.ContainerNumber containernumber, n.HouseBillOfLading,
    n.weight, n.volume, n.notes, n.trackingstatus, n.userid
  FROM norrarix n JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE m.ETA = DATE(peta)
  ORDER BY m.BillOfLading, n.norrarixid;
END //
DELIMITER ;
