DELIMITER //
CREATE PROCEDURE selectDailyActivities(IN pdate1 DATETIME, IN pdate2 DATETIME)
BEGIN
  -- The tracking events of the house BLs recorded between the two dates, newest first.
  SELECT t.eventname EventName, IFNULL(t.details, '') Details, IFNULL(c.clientname, '') clientname, IFNULL(m.BillOfLading, '') Billoflading,
    n.HouseBillOfLading HouseBilloflading, t.trackingdate TrackingDate
  FROM norrarixtracking t
    INNER JOIN norrarix n ON n.norrarixid = t.norrarixid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE DATE(t.trackingdate) BETWEEN DATE(pdate1) AND DATE(pdate2)
  ORDER BY t.trackingdate DESC;
END //
DELIMITER ;
