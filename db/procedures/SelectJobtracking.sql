DELIMITER //
CREATE PROCEDURE SelectJobtracking(IN pBillOfLading2 VARCHAR(100))
BEGIN
  -- The tracking events of a master bill of lading and of its houses, oldest first.
  SELECT k.eventname EventName, IFNULL(u.username, '') username, k.eventstatus EventStatus, k.details Details, k.d TrackingDate, k.Location
  FROM (SELECT mt.eventname, mt.eventstatus, mt.details, mt.mastertrackingdate d, mt.userid, m.BillOfLading Location
        FROM oceanmastertracking mt INNER JOIN oceanmasters m ON m.oceanmasterid = mt.oceanmasterid WHERE m.BillOfLading = pBillOfLading2
      UNION ALL
      SELECT nt.eventname, nt.eventstatus, nt.details, nt.trackingdate, nt.userid, n.HouseBillOfLading
        FROM norrarixtracking nt INNER JOIN norrarix n ON n.norrarixid = nt.norrarixid INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
        WHERE m.BillOfLading = pBillOfLading2) k
    LEFT JOIN users u ON u.userid = k.userid
  ORDER BY k.d;
END //
DELIMITER ;
