DELIMITER //
-- Waybill print (LX 300) of the Waybill screen: the waybills made for the house the screen hands over (its houseid, as the
-- print's log rptDeliveryNotePrinted takes it), with the consignee, who made and who loaded it.
CREATE PROCEDURE selectWarehouseWaybillByID(IN pWaybillID INT)
BEGIN
  SELECT w.waybillnumber, IFNULL(w.waybilldate, w.stamp) waybilldate, IFNULL(u.fullname, '') fullName, IFNULL(u.username, '') Username, w.remarks,
    IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientcity, '') clientcity, IFNULL(c.clientphone, '') clientphone,
    n.HouseBillOfLading, IFNULL(m.JobNumber, '') jobnumber, w.driverlicense License, w.destination Destination, w.drivername loadedby,
    w.loadedbyid employeeid, IFNULL(e.employeename, '') loadedByName, IFNULL(e.employeelastname, '') loadedByLastName,
    IFNULL(e.employeemiddlename, '') loadedByMiddleName, w.waybillid
  FROM waybills w
    INNER JOIN norrarix n ON n.norrarixid = w.norrarixid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = w.clientid
    LEFT JOIN users u ON u.userid = w.userid
    LEFT JOIN employees e ON e.employeeid = w.loadedbyid
  WHERE w.norrarixid = pWaybillID
  ORDER BY w.waybillid;
END //
DELIMITER ;
