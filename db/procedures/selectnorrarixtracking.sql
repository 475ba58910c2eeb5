DELIMITER //
CREATE PROCEDURE selectnorrarixtracking(IN pnorrarixid INT)
BEGIN
  SELECT t.trackingid trackid, t.norrarixid, n.HouseBillOfLading housebilloflading, t.eventname, t.eventstatus, t.trackingdate, t.details, t.userid,
    IFNULL(u.fullname, '') Fullname
  FROM norrarixtracking t
    LEFT JOIN norrarix n ON n.norrarixid = t.norrarixid
    LEFT JOIN users u ON u.userid = t.userid
  WHERE t.norrarixid = pnorrarixid
  ORDER BY t.trackingdate;
END //
DELIMITER ;
