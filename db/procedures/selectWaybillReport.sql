DELIMITER //
-- The waybill print of a house: each waybill made for it (Waybill screen) with its driver, vehicle, route and consignee,
-- one row per package of the house (or the house itself where none).
CREATE PROCEDURE selectWaybillReport(IN pnorrarixid INT)
BEGIN
  SELECT IFNULL(m.BillOfLading, '') billoflading, IFNULL(v.vesselname, '') vesselname, IFNULL(c.clientcity, '') clientcity, IFNULL(c.clientname, '') clientname,
    IFNULL(c.clientaddress, '') clientaddress, w.drivername, w.driverlicense licensenumber, IFNULL(m.ContainerNumber, '') containernumber, w.remarks,
    IFNULL(u.fullname, '') fullname, w.vehiclereg, IFNULL(p.description, n.JobDescription) description, IFNULL(a.shippingagentname, '') shippingagentname,
    w.waybillnumber, IFNULL(w.waybilldate, w.stamp) waybilldate, IFNULL(p.NoOfPkgs, n.NoOfPkgs) noofpkgs, IFNULL(p.packagetype, n.PackageType) packagetype,
    n.ContainerStatus containerstatus, IFNULL(e.employeename, '') employeename, IFNULL(ct.containertypename, '') containertypename, w.origin Origin,
    w.destination Destination, IFNULL(m.GrossWeight, 0) GrossWeight, IFNULL(p.packageweight, IFNULL(n.weight, 0)) Weight
  FROM waybills w
    INNER JOIN norrarix n ON n.norrarixid = w.norrarixid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN shippingagents a ON a.shippingagentid = m.DestinationAgentId
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
    LEFT JOIN clients c ON c.ClientId = w.clientid
    LEFT JOIN users u ON u.userid = w.userid
    LEFT JOIN employees e ON e.employeeid = w.loadedbyid
    LEFT JOIN packages p ON p.norrarixid = n.norrarixid
  WHERE w.norrarixid = pnorrarixid
  ORDER BY w.waybillid, p.packageid;
END //
DELIMITER ;
