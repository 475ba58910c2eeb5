DELIMITER //
-- Houses of the freight documents arriving in the period.
CREATE PROCEDURE selectETAFreightPeriodbill_lading(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT h.norrarixid, h.clientid, IFNULL(c.clientname, '') clientname, h.notify, h.oceanmasterid, m.ContainerNumber containernumber, h.HouseBillOfLading,
    h.weight, h.volume, h.notes, h.trackingstatus, h.userid
  FROM norrarix h
    INNER JOIN oceanmasters m ON m.oceanmasterid = h.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = h.clientid
  WHERE m.JobType = 'FREIGHT' AND m.ETA BETWEEN pdatefrom AND pdateto
  ORDER BY m.ETA, h.HouseBillOfLading;
END //
DELIMITER ;
