DELIMITER //
CREATE PROCEDURE SelectDutyPaidNotReleased()
BEGIN
  -- One row per house bill of lading (the client's BL) with its master and the tracking stages entered on it.
  -- The BLs whose duty is paid and that the terminal has not released; waitdays counts the days since.
  SELECT m.BillOfLading billoflading,
    CONCAT(IFNULL(e.employeename,''),' ',IFNULL(e.employeelastname,'')) Employee,
    IFNULL(r.ReadyForBilling, 0) ReadyForBilling,
    b.datedutypaid datedutypaid,
    IFNULL(r.delivered, 0) delivered,
    r.DeliveryRemarks RelNotes,
    COALESCE(s.ShippinglineReleaseDate, x.ShippinglineReleaseDate) ShippinglineReleaseDate,
    n.trackingstatus TrackingStatus,
    c.clientname ClientName,
    DATEDIFF(CURDATE(), b.datedutypaid) waitdays
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN employees e ON e.employeeid = n.employeeid
    LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
    LEFT JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
    LEFT JOIN trackingshippingline s ON s.norrarixid = n.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE m.EstimateBL = 0 AND IFNULL(r.delivered, 0) = 0 AND b.datedutypaid IS NOT NULL AND x.TerminalReleaseDate IS NULL
  ORDER BY waitdays DESC;
END //
DELIMITER ;
