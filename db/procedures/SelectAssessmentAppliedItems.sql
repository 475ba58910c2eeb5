DELIMITER //
CREATE PROCEDURE SelectAssessmentAppliedItems()
BEGIN
  -- One row per house bill of lading (the client's BL) with its master and the tracking stages entered on it.
  -- The BLs whose IDF was submitted (assessment applied) and whose duty is not paid; waitdays counts the days since.
  SELECT m.BillOfLading billoflading,
    CONCAT(IFNULL(e.employeename,''),' ',IFNULL(e.employeelastname,'')) Employee,
    IFNULL(r.ReadyForBilling, 0) ReadyForBilling,
    i.idfdatesubmitted idfdatesubmitted,
    IFNULL(r.delivered, 0) delivered,
    r.DeliveryRemarks RelNotes,
    COALESCE(s.ShippinglineReleaseDate, x.ShippinglineReleaseDate) ShippinglineReleaseDate,
    n.trackingstatus TrackingStatus,
    c.clientname ClientName,
    DATEDIFF(CURDATE(), i.idfdatesubmitted) waitdays
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN employees e ON e.employeeid = n.employeeid
    LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
    LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
    LEFT JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
    LEFT JOIN trackingshippingline s ON s.norrarixid = n.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE m.EstimateBL = 0 AND IFNULL(r.delivered, 0) = 0 AND i.idfdatesubmitted IS NOT NULL AND b.datedutypaid IS NULL
  ORDER BY waitdays DESC;
END //
DELIMITER ;
