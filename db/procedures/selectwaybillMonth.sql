DELIMITER //
-- The waybills dated this month.
CREATE PROCEDURE selectwaybillMonth()
BEGIN
  SELECT w.waybillid, w.waybillnumber, IFNULL(w.waybilldate, w.stamp) waybilldate, w.oceanmasterid, IFNULL(om.BillOfLading, '') billoflading,
    IFNULL(om.NoOfUnits, 0) NoOfUnits, IFNULL(om.SailingDate, '2001-01-01') sailingdate, IFNULL(om.ContainerNumber, '') Containernumber,
    IFNULL(ct.containertypename, '') containertypename, IFNULL(ct.containertypecode, '') ContainerType, IFNULL(om.CEPSRotation, '') Cepsrotation,
    w.clientid, IFNULL(c.clientname, '') clientname, w.vehiclereg, w.drivername, w.driverlicense, w.userid, IFNULL(u.fullname, '') fullname,
    w.remarks, w.norrarixid, w.norrarixid norrarixID, IFNULL(n.HouseBillOfLading, '') housebilloflading, w.loadedbyid employeeid,
    IFNULL(e.employeename, '') employeename, w.origin Origin, w.destination Destination,
    IFNULL((SELECT MIN(p.description) FROM packages p WHERE p.norrarixid = w.norrarixid), '') Description,
    IFNULL((SELECT SUM(p.NoOfPkgs) FROM packages p WHERE p.norrarixid = w.norrarixid), 0) NoOfPkgs,
    IFNULL((SELECT MIN(p.packagetype) FROM packages p WHERE p.norrarixid = w.norrarixid), '') packagetype
  FROM waybills w
    LEFT JOIN oceanmasters om ON om.oceanmasterid = w.oceanmasterid
    LEFT JOIN containertypes ct ON ct.containertypeid = om.ContainerTypeID
    LEFT JOIN norrarix n ON n.norrarixid = w.norrarixid
    LEFT JOIN clients c ON c.ClientId = w.clientid
    LEFT JOIN users u ON u.userid = w.userid
    LEFT JOIN employees e ON e.employeeid = w.loadedbyid
  WHERE YEAR(IFNULL(w.waybilldate, w.stamp)) = YEAR(CURDATE()) AND MONTH(IFNULL(w.waybilldate, w.stamp)) = MONTH(CURDATE())
  ORDER BY w.waybillid DESC;
END //
DELIMITER ;
