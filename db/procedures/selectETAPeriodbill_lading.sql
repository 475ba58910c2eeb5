DELIMITER //
-- Houses whose master's ETA falls in the period (both days included), offered for an estimate or quotation by ETA.
CREATE PROCEDURE selectETAPeriodbill_lading(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, n.notify, m.oceanmasterid, IFNULL(m.ContainerNumber, '') containernumber,
    n.HouseBillOfLading, n.weight, n.volume, n.notes, n.trackingstatus, n.userid
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE DATE(m.ETA) BETWEEN pdatefrom AND pdateto
  ORDER BY m.ETA, n.HouseBillOfLading;
END //
DELIMITER ;
